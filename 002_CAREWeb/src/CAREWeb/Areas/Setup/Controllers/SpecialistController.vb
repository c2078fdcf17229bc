' Provides the setup screen for specialists and their current worker numbers. Each action first
' builds a specialist repository and a worker-number repository on one shared per-request data
' wrapper. Create and Update follow the same order: get or make a record, bind whitelisted form
' fields, then save. Failures are turned into notices plus a redirect or a redisplayed form. The
' two list actions load the whole filtered list and wrap it in a PaginatedList of 20 rows per
' page. The JSON and Edit paths look up the active worker number.
Imports CAREData
Imports System.Web.Mvc
Imports CAREWeb.Helpers
Imports log4net
Imports System.Web
Imports CAREData.Resources

Namespace CAREWeb.Areas.Setup.Controllers
    Public Class SpecialistController
        Inherits EntityListController(Of Specialist)

        Dim SpecialistRepository As SpecialistRepository
        Dim SpecialistWorkerNumberRepository As SpecialistWorkerNumberRepository
        ''' <summary>
        ''' Rows per page for both list actions; SpecialistListContent always starts at page 1.
        ''' </summary>
        Const pageSize As Integer = 20

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = (New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name))
            Me.SpecialistRepository = New CAREData.SpecialistRepository(CAREDataRepository.Entities, User.Identity.Name)
            ' Built on the same Entities as the specialist repository, so a worker number can be
            ' read in the same context.
            Me.SpecialistWorkerNumberRepository = New CAREData.SpecialistWorkerNumberRepository(CAREDataRepository.Entities, User.Identity.Name)

            SetPrimaryRepository(Me.SpecialistRepository)

            CustomPropertyObjectName = "SetupSpecialistForm"

            AddValidator(SpecialistRepository.SpecialistValidator)

            ViewData("SetupItem") = "Specialist"

            ' The user name goes to the views as well as to the repositories.
            ViewData("UserName") = User.Identity.Name
            CreateSuccessMessage = DataResources.DataSource_CreateSuccessMessage
            DeleteSuccessMessage = DataResources.DataSource_DeleteSuccessMessage
            UpdateSuccessMessage = DataResources.DataSource_UpdateSuccessMessage

            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
            Dim SpecialistRecord As Specialist = DirectCast(entityRecord, Specialist)

            ' Ten fields are whitelisted here, and Active is one of them. A field missing from
            ' this list is never copied from the form.
            PropertyList.Add("FirstName")
            PropertyList.Add("LastName")
            PropertyList.Add("SupervisorFirstName")
            PropertyList.Add("SupervisorLastName")
            PropertyList.Add("AgencyID")
            PropertyList.Add("Title")
            PropertyList.Add("Email")
            PropertyList.Add("Phone")
            PropertyList.Add("Extension")
            PropertyList.Add("Active")

            If TryUpdateModel(SpecialistRecord, PropertyList.ToArray(), form.ToValueProvider) Then
                Return SpecialistRecord
            Else
                Return entityRecord
            End If

        End Function

        Public Overrides Function Edit(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult
            ' The null-conditional gives Nothing when the specialist has no active worker number,
            ' so the view receives an empty value instead of an exception.
            ViewData("WorkerNumber") = Me.SpecialistWorkerNumberRepository.GetActiveWorkNumber(id)?.WorkerNumber
            Return MyBase.Edit(id, parentId, url)
        End Function

        <HttpPost>
        Public Overrides Function Create(ByVal form As FormCollection, Optional parentId As Integer = 0) As ActionResult

            ViewData("parentId") = parentId

            SetClientSideValidations()

            '  The RepositoryInterface.New will create the record and add defaults
            '  but the application of the form values have to be conditioned upon
            '  the repository update process calling the validators.
            '  This causes issues, for example, with Unique Key constraints depending
            '  on the order of the form fields.
            Dim entity As Object = New Object
            Dim newRecord As Specialist
            Try

                ' If New raises a validation exception, it is retried with security checks off.
                ' The checks are then switched back on, so later saves are validated normally.
                newRecord = RepositoryInterface.[New]()

            Catch ex As ModelValidation.ModelValidationException

                ProcessValidationErrors(ex, PrimaryRepository)

                ' ASSUMPTION: New process will have not failed due to security issues
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                newRecord = RepositoryInterface.[New]()
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False

            End Try

            entity = newRecord

            ' The form values are applied only after the defaults from New, so posted fields
            ' replace defaults but unlisted fields keep them.
            entity = BindModel(entity, form)

            ' A new record still has ID 0 after binding because ID is not whitelisted, so it is
            ' taken straight from the form's ID field.
            If entity.ID IsNot Nothing And entity.ID = 0 Then
                entity.ID = form("ID")
            End If

            Try

                ' The typed repository's Create is used here, and its return value replaces
                ' entity, so the redirect below uses the ID the save produced.
                entity = SpecialistRepository.Create(entity)

                If InlineStyleListing = False Then

                    DisplayNotice(CreateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = entity.ID, .parentId = parentId})
                Else
                    Return View("Show", entity)
                End If

            Catch vex As ModelValidation.ModelValidationException

                ProcessValidationErrors(vex, PrimaryRepository)
                ' On any failure the Add view is rendered with the bound entity, so the user's
                ' entries stay on the form next to the errors.
                Return View("Add", entity)

            Catch ex As Exception

                ProcessSystemError(ex)
                Return View("Add", entity)

            End Try

        End Function

        <HttpPost>
        Public Overrides Function Update(ByVal id As Integer, ByVal form As FormCollection, Optional parentId As Integer = 0) As ActionResult

            ViewData("parentId") = parentId

            SetClientSideValidations()

            CopyTo(ViewData, TempData)

            Dim entity As Object = New Object
            Dim record As Specialist

            Try

                ' The stored record is loaded first and the form is then bound onto it, so fields
                ' not in the whitelist keep their saved values.
                record = RepositoryInterface.Find(id)

            Catch vex As ModelValidation.ModelValidationException

                ProcessValidationErrors(vex, PrimaryRepository)

                ' ASSUMPTION: modelValidationException process will have not failed due to security issues
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                ' New is called with security checks off and they are switched back on right
                ' after. The blank record is shown only on the inline path; otherwise the user
                ' goes back to Show for the same id.
                record = RepositoryInterface.[New]()
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False

                If InlineStyleListing = False Then

                    'most likely not going used use return redirect instead
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})

                Else

                    Return View("Edit", record)

                End If

            Catch ex As Exception

                ProcessSystemError(ex)

                'ASSUMPTION: process failed for some other reason, treat as if it is the first 
                ' creation of the entity on the form.
                ' Cancel and validators, this does not change the outcome, its about not overwritting the 
                ' model values that were failed verification.
                Me.PrimaryRepository.SecurityValidations.CancelValidation = True
                ' Any other lookup failure is handled like the validation case: it is logged, and
                ' a blank record is built for the inline Edit view or the user is redirected to
                ' Show.
                record = RepositoryInterface.[New]()
                Me.PrimaryRepository.SecurityValidations.CancelValidation = False

                If InlineStyleListing = False Then

                    'most likely not going used use return redirect instead
                    Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})

                Else

                    Return View("Edit", record)

                End If

            End Try

            entity = record

            entity = BindModel(entity, form)

            Try
                ' After a failed update the user is redirected to Show, or on the inline path the
                ' Edit view is rendered with the bound entity so the rejected values can be
                ' corrected.
                entity = SpecialistRepository.Update(entity)

                If InlineStyleListing = False Then

                    DisplayNotice(UpdateSuccessMessage)
                    Return RedirectToAction("Show", New With {.id = entity.ID, .parentId = parentId})

                Else

                    Return View("Show", entity)

                End If

            Catch vex As ModelValidation.ModelValidationException

                ProcessValidationErrors(vex, PrimaryRepository)

                If InlineStyleListing = False Then

                    'most likely not going used use return redirect instead
                    Return RedirectToAction("Show", New With {.id = entity.ID, .parentId = parentId})

                Else

                    Return View("Edit", entity)

                End If

            Catch ex As Exception

                ProcessSystemError(ex)

                If InlineStyleListing = False Then

                    'most likely not going used use return redirect instead
                    Return RedirectToAction("Show", New With {.id = entity.ID, .parentId = parentId})

                Else

                    Return View("Edit", entity)

                End If

            End Try

        End Function

        ''' <summary>
        ''' Display is passed to the repository as a filter for the list. The full result is
        ''' counted, and that count is handed to PaginatedList along with the rows for page 1.
        ''' </summary>
        Function SpecialistListContent(ByVal Display As Integer?, Optional parentId As Integer = 0) As ActionResult

            ViewData("parentId") = parentId

            Try

                Dim totalRecords As Integer? = 0
                Dim list = Me.SpecialistRepository.SpecialistDisplayList(Display)
                ' A null list leaves the total at 0, and an empty queryable stands in for the
                ' rows, so the view still gets a valid paged list.
                If list IsNot Nothing Then totalRecords = list.Count

                'pageSize passed on controller set up as a constant

                ' Set information needed to populate the links that allows us to swap between 
                ' the different paginated lists
                Dim linkExclusiveParameters = New With {.Page = -1, .Display = Display, .parentID = parentId}

                ' The page size of 20 and the "Specialist"/"SpecialistListContentPage" pair are
                ' passed to the paged list; that pair is the controller and action used to load
                ' other pages.
                Dim pagedList = New PaginatedList(Of SetupSpecialist_SpecialistListItem)(If(list IsNot Nothing, list.AsQueryable, New List(Of SetupSpecialist_SpecialistListItem)().AsQueryable),
                                                                       "SpecialistsSummary",
                                                                       1,
                                                                       pageSize,
                                                                       5,
                                                                       "Specialist",
                                                                       "SpecialistListContentPage",
                                                                       linkExclusiveParameters,
                                                                       True,
                                                                       totalRecords)
                Return View("ListContent", pagedList)

            Catch ex As ModelValidation.ModelValidationException

                ' Both error paths render ListContent with an empty plain List rather than a
                ' PaginatedList.
                ProcessValidationErrors(ex, PrimaryRepository)

                Return View("ListContent", New List(Of SetupSpecialist_SpecialistListItem))

            Catch ex As Exception

                ProcessSystemError(ex)

                Return View("ListContent", New List(Of SetupSpecialist_SpecialistListItem))

            End Try
        End Function

        ''' <summary>
        ''' Retrieve the requested page
        ''' </summary>
        ''' <param name="Page">identify the page of records being requested</param>
        ''' <returns></returns>
        ''' <remarks>Partial View of DocumentList Control</remarks>
        Function SpecialistListContentPage(ByVal Page As Integer?, ByVal Display As Integer?, Optional ByVal parentId As Integer = 0) As ActionResult
            ' Page must have a value, because Page.Value is read below. This action has no Try
            ' block, so any error from the repository is not caught here.
            Dim totalRecords As Integer? = 0

            Dim skipRecords = Page * 10
            ' The whole filtered list is fetched again for every page request. It is counted in
            ' full, and PaginatedList is given the requested page number to select which rows to
            ' show.
            Dim list = Me.SpecialistRepository.SpecialistDisplayList(Display)
            If list IsNot Nothing Then totalRecords = list.Count

            'pageSize passed on controller set up as a constant

            ' Set information needed to populate the links that allows us to swap between 
            ' the different paginated lists
            Dim linkExclusiveParameters = New With {.Page = -1, .Display = Display, .parentID = parentId}

            Dim pagedList = New PaginatedList(Of SetupSpecialist_SpecialistListItem)(If(list IsNot Nothing, list.AsQueryable, New List(Of SetupSpecialist_SpecialistListItem)().AsQueryable),
                                                                   "SpecialistsSummary",
                                                                   Page.Value,
                                                                   pageSize,
                                                                   5,
                                                                   "Specialist",
                                                                   "SpecialistListContentPage",
                                                                   linkExclusiveParameters,
                                                                   True,
                                                                   totalRecords)

            Return View("ListContent", pagedList)

        End Function

        Function WorkNumbers(ByVal ID As Integer) As ActionResult
            ' The specialist is passed to the WorkerNumber view as found, with no error handling
            ' here.
            Dim Specialist = SpecialistRepository.Find(ID)

            Return View("WorkerNumber", Specialist)
        End Function

        Function GetActiveWorkerNumber(ByVal ID As Integer) As JsonResult
            Dim wn As SpecialistWorkerNumber = Me.SpecialistWorkerNumberRepository.GetActiveWorkNumber(ID)
            ' If there is no active worker number, the JSON holds an empty string. AllowGet lets a
            ' plain GET request receive the result.
            Return Json(New With {.WorkerNumber = If(wn IsNot Nothing, wn.WorkerNumber, "")}, JsonRequestBehavior.AllowGet)

        End Function

        '' GET: Setup/Specialist
        Function Index() As ActionResult
            Return View()
        End Function

    End Class
End Namespace
