' Serves the setup screens that list, create, update, delete, search and look up Program records.
' OnActionExecuting runs before every action: it builds the data repositories for the current
' user, registers the primary repository and its validator with the base controller, and fills
' ViewData. Every action depends on the ProgramRepository field that this hook sets. Create and
' Update share one pattern: get a record through RepositoryInterface, copy allowed form fields
' onto it with BindModel, save it through ProgramRepository, then pick a redirect or an inline
' view based on InlineStyleListing. Validation exceptions go to ProcessValidationErrors and other
' exceptions go to ProcessSystemError.
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.CAREWeb

Namespace CAREWeb.Areas.Setup.Controllers


  ''' <summary>
  ''' Program Controller
  ''' </summary>
  Public Class ProgramController
    Inherits EntityListController(Of CAREData.Program)

    ''' <summary>
    ''' Stays Nothing until OnActionExecuting assigns it, so no action may run before that hook.
    ''' </summary>
    Private ProgramRepository As CAREData.ProgramRepository

#Region "Constructor"
    ''' <summary>
    ''' Nothing is set up here; the repositories need the request's user name, which
    ''' OnActionExecuting reads.
    ''' </summary>
    Public Sub New()


    End Sub
#End Region

    ''' <summary>
    ''' Called before the action method is invoked
    ''' </summary>
    ''' <param name="filterContext"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

      'Initialize Data Repositories
      CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
      'Cast repositories to their types

      ProgramRepository = New CAREData.ProgramRepository(CAREDataRepository.Entities, User.Identity.Name)

      'Set the Primary Repository
      SetPrimaryRepository(ProgramRepository)
      ' The validator comes from the same repository instance just set as primary, so validation
      ' and saving act on one repository.
      AddValidator(ProgramRepository.ProgramValidator)
      'Initialize the ViewData.
      ViewData("SetupItem") = "Program"
      ViewData("SetupItemDisplay") = "Program"
      ViewData("ActionButton_Width") = "7%"
      ViewData("Name_Width") = "87%"

      ' Only the single object name "SetupProgramForm_ExtraFields" is checked, and the views
      ' receive the rights result as MySecurityRights.
      Dim objects As New List(Of String)
      objects.Add("SetupProgramForm_ExtraFields")
      ViewData("MySecurityRights") = CAREDataRepository.SecurityRepository.FindAllObjectRights(objects)


      ' These messages are shown after a successful Create or Update; Delete returns its message
      ' as content.
      CreateSuccessMessage = "The entry was successfully created."
      DeleteSuccessMessage = "The entry was successfully deleted."
      UpdateSuccessMessage = "The entry was successfully updated."
      ViewData("UserAgent") = Request.Headers("User-Agent")
      ' The base hook runs last, so it already sees the repositories and ViewData set above.
      MyBase.OnActionExecuting(filterContext)

    End Sub

    ''' <summary>
    ''' Update(model) Binding method - used to bind model based on User Interface Form Layout
    ''' </summary>
    ''' <param name="entityRecord"></param>
    ''' <param name="form"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object
      ' Throws InvalidCastException if the caller passes anything other than a Program.
      Dim objectToBind As CAREData.Program = CType(entityRecord, CAREData.Program)

      ' PropertyList acts as a whitelist: only these names are copied from the form, so fields
      ' such as ID are never bound here.
      PropertyList.Add("Name")
      PropertyList.Add("Code")
      PropertyList.Add("Department")
      PropertyList.Add("CostCenter")
      PropertyList.Add("MaxAgeLimit")
      PropertyList.Add("TotalEncumb")
      PropertyList.Add("ReimbursementRate")
      PropertyList.Add("FamilyFeeSpecialistID")
      PropertyList.Add("FamilyFeeSchedule")
      PropertyList.Add("UseProviderRMR")
      PropertyList.Add("RMRDescriptionID")
      PropertyList.Add("Inactive")
      PropertyList.Add("GLNumber")
      PropertyList.Add("DisplayCode")
      PropertyList.Add("AdditionalMonthsForCalculation")
      PropertyList.Add("ContractServicePeriodStartDate")
      PropertyList.Add("ContractServicePeriodStopDate")
      PropertyList.Add("NOATypeID")

      ' Both returns give back the same instance, because the cast does not copy the reference.
      ' When this returns False, the binding errors are recorded in ModelState.
      If TryUpdateModel(objectToBind, PropertyList.ToArray, form.ToValueProvider) Then
        Return objectToBind
      End If

      Return entityRecord

    End Function

    ''' <summary>
    ''' Returns the List of Program items in the ListContent view.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Overrides Function ListContent(Optional ByVal parentId As Integer = 0) As ActionResult
      Dim List As List(Of SetupProgram_ProgramListItem)
      ViewData("parentId") = parentId

      Try
        ' ListContent always asks for display option 0 and ignores parentId when building the
        ' list; ProgramListContent passes the caller's option instead.
        List = ProgramRepository.ProgramDisplayList(0)
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        ' An empty list lets the view still render alongside the reported error.
        List = New List(Of SetupProgram_ProgramListItem)
      Catch ex As Exception
        ProcessSystemError(ex)
        List = New List(Of SetupProgram_ProgramListItem)
      End Try

      Return View(List)

    End Function


    ''' <summary>
    ''' Returns the List of Program items for the given display option in the ListContent view.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function ProgramListContent(ByVal Display As Integer?, Optional ByVal parentId As Integer = 0) As ActionResult
      Dim List As List(Of SetupProgram_ProgramListItem)

      ViewData("parentId") = parentId

      Try
        ' Display is passed through unchanged, including Nothing.
        List = ProgramRepository.ProgramDisplayList(Display)
        ' The success path returns from inside the Try, so the final Return is reached only from
        ' the catch branches.
        Return View("ListContent", List)
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        List = New List(Of SetupProgram_ProgramListItem)
      Catch ex As Exception
        ProcessSystemError(ex)
        List = New List(Of SetupProgram_ProgramListItem)
      End Try
      Return View("ListContent", List)
    End Function

    ''' <summary>
    ''' Create(model) method - used to capture user input model and add to database.  Based on User Interface Form Layout.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpPost()>
    Overrides Function Create(ByVal form As FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult
      ViewData("parentId") = parentId

      SetClientSideValidations()

      ' This placeholder is replaced by the repository's new record below.
      Dim NewRecord = New Object

      Try
        ' New can raise a validation exception from security checks. The catch reports it, then
        ' turns off CancelValidation briefly to get a blank record anyway, and turns it back on so
        ' later calls are checked again.
        NewRecord = RepositoryInterface.New()
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        NewRecord = RepositoryInterface.New()
        PrimaryRepository.SecurityValidations.CancelValidation = False
      End Try

      NewRecord = BindModel(NewRecord, form)

      ' When the bound record's ID is 0, the ID posted in the form is used instead; for example, a
      ' bound ID of 0 with a form value of 12 becomes 12.
      If NewRecord.ID IsNot Nothing And NewRecord.ID = 0 Then NewRecord.ID = form("ID")

      Try
        NewRecord = ProgramRepository.Create(NewRecord)
        ' In non-inline mode the user is redirected to Show with a notice; in inline mode the
        ' created record is rendered directly.
        If InlineStyleListing = False Then
          DisplayNotice(CreateSuccessMessage)
          Return RedirectToAction("Show", New With {.id = NewRecord.ID, .parentId = parentId})
        Else
          Return View("Show", NewRecord)
        End If
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        ' Re-rendering Add with the bound record keeps the user's input for correction.
        Return View("Add", NewRecord)
      Catch ex As Exception
        ProcessSystemError(ex)
        Return View("Add", NewRecord)
      End Try

    End Function

    ''' <summary>
    ''' Update method - used to capture user input model and update existing database record.
    ''' </summary>
    ''' <param name="id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpPost()>
    Overrides Function Update(ByVal id As Integer, ByVal form As FormCollection, Optional ByVal parentId As Integer = 0) As ActionResult

      ViewData("parentId") = parentId

      SetClientSideValidations()

      ' TempData keeps the ViewData values across the redirect to Show below.
      ViewData.CopyTo(TempData)

      Dim Record = New Object

      Try
        ' If the record can't be loaded, no update is attempted. The user goes back to Show for
        ' the same id, or sees Edit with a blank record in inline mode.
        Record = RepositoryInterface.Find(id)
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        Record = RepositoryInterface.New()
        PrimaryRepository.SecurityValidations.CancelValidation = False
        If InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
        Else
          Return View("Edit", Record)
        End If
      Catch ex As Exception
        ProcessSystemError(ex)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        Record = RepositoryInterface.New()
        PrimaryRepository.SecurityValidations.CancelValidation = False
        If InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.id = id, .parentId = parentId})
        Else
          Return View("Edit", Record)
        End If
      End Try

      ' Only whitelisted fields from the form overwrite the loaded record.
      Record = BindModel(Record, form)

      Try
        Record = ProgramRepository.Update(Record)
        If InlineStyleListing = False Then
          DisplayNotice(UpdateSuccessMessage)
          Return RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})
        Else
          Return View("Show", Record)
        End If
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        If InlineStyleListing = False Then
          ' A failed save follows the same mode choice: redirect to Show, or re-render Edit with
          ' the bound values.
          Return RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})
        Else
          Return View("Edit", Record)
        End If
      Catch ex As Exception
        ProcessSystemError(ex)
        If InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})
        Else
          Return View("Edit", Record)
        End If
      End Try

    End Function

    ''' <summary>
    ''' Delete(Id) method - used to delete existing database record.
    ''' </summary>
    ''' <param name="id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Overrides Function Delete(ByVal id As Integer, Optional ByVal parentId As Integer = 0) As ActionResult

      Dim Record As Object

      SetClientSideValidations()

      ViewData("parentId") = parentId

      Try
        ' Only validation exceptions from Find are handled here; any other exception propagates to
        ' the caller.
        Record = RepositoryInterface.Find(id)
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        Return View("Show", RepositoryInterface.New())
      End Try

      Try
        ' Only validation failures from the delete are caught; for example, a rule that blocks
        ' removal surfaces here as ex.Message.
        ProgramRepository.Delete(Record)
      Catch ex As ModelValidation.ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        If InlineStyleListing = False Then
          DisplayNotice(ex.Message)
          Return RedirectToAction("ListContent", New With {.parentId = parentId})
        Else
          DisplayNotice(ex.Message)
          ' In inline mode, the row is reloaded from display option 2 by matching ProgramID to the
          ' record's ID, and Find yields Nothing when no row matches.
          Record = ProgramRepository.ProgramDisplayList(2).Find(Function(e) e.ProgramID = Record.ID)
          Return View("Show", Record)
        End If
      End Try

      ' On success, plain text is returned rather than a view or a redirect.
      Return Content(DeleteSuccessMessage)
    End Function

    ''' <summary>
    ''' Sets and initiates the Program Index view
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function Index() As ActionResult
      Return View()
    End Function

#Region "Search"
    ''' <summary>
    ''' Set the view for doing a search.
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpGet()>
    Function ShowSearch() As ActionResult
      Return View("_Search")
    End Function

    ''' <summary>
    ''' Searches and returns the view that for displaying search results.
    ''' </summary>
    ''' <param name="ProgramID"></param>
    ''' <param name="ProgramName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <HttpGet()>
    Function Search(ByVal ProgramID As Integer?, ByVal ProgramName As String) As ActionResult

      ' Both criteria are passed as given, and ToList runs the query before the view renders.
      Dim Results As List(Of CAREData.SearchProgramResult) = ProgramRepository.SearchProgram(ProgramID, ProgramName).ToList()

      Return View("_SearchResults", Results)

    End Function

    ''' <summary>
    ''' Returns a lookup result for the provided ID as json.
    ''' </summary>
    ''' <param name="id"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function LookupName(ByVal id As Integer?) As JsonResult
      Dim name As String = ""
      ' The nullable id goes straight to Find; when no record is found, the returned name stays an
      ' empty string.
      Dim list As CAREData.Program = ProgramRepository.Find(id)

      If (list IsNot Nothing) Then
        name = list.Name
      End If

      ' AllowGet is required because MVC refuses to send JSON in response to GET requests
      ' otherwise.
      Return Json(New With {.name = name}, JsonRequestBehavior.AllowGet)
    End Function

#End Region


  End Class

End Namespace
