' Setup-area MVC controller for Rank rows (effective date, family size, income, percentile,
' value), grouped into schedules that share an EffectiveDate. OnActionExecuting prepares the
' per-request repository, validator and ViewData before every action. The list, add and edit
' actions pass parentId and EffectiveDate through ViewData so the views stay on one schedule.
' ListContentByEffectiveDate and ListContentPage re-query RankRepository.ListByEffectiveDate on
' each call and wrap the result in a PaginatedList. Whole-schedule delete, copy and effective-date
' lookup return plain text or JSON.
Imports CAREData
Imports CAREWeb.Helpers
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports System.Web

Namespace CAREWeb.Areas.Setup.Controllers
Public Class RankController
    Inherits EntityListController(Of Rank)
    ' GET: Setup/Rank

#Region "Variables"
    Private RankRepository As RankRepository
    ''' <summary>
    ''' Rows per page, passed to every PaginatedList built in this controller.
    ''' </summary>
    Const pageSize As Integer = 20
#End Region

#Region "Private Functions"
    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        'Create the repository
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        RankRepository = New RankRepository(CAREDataRepository.Entities, User.Identity.Name)

        SetPrimaryRepository(RankRepository)

        CustomPropertyObjectName = "SetupRankForm"

        ' Add the individual validators
        AddValidator(RankRepository.RankValidator)

        ViewData("SetupItem") = "Rank"
        ViewData("SetupItemDisplay") = "Rank"
        ViewData("ActionButton_Width") = "7%"
        ViewData("EffectiveDate_Width") = "14%"
        ViewData("FamilySize_Width") = "7%"
        ViewData("FamilyIncome_Width") = "7%"
        ViewData("Percentile_Width") = "7%"
        ViewData("Value_Width") = "7%"


        ' Set the model
        ViewData("UserName") = User.Identity.Name
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ' Set the User Agent (used to determine browser type)
        ViewData("UserAgent") = Request.Headers("User-Agent")

        MyBase.OnActionExecuting(filterContext)
    End Sub
#End Region

#Region "List methods"

    ''' <summary>
    '''     Binds the form values to the record.
    ''' </summary>
    ''' <param name="entityRecord">The record values</param>
    ''' <param name="form">The form containing the record values</param>
    ''' <returns>The updated record</returns>
    ''' <remarks></remarks>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim typedEntity As Rank = CType(entityRecord, Rank)

        PropertyList.Add("EffectiveDate")
        PropertyList.Add("FamilySize")
        PropertyList.Add("FamilyIncome")
        PropertyList.Add("Percentile")
        PropertyList.Add("Value")

        If TryUpdateModel(typedEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return typedEntity
        Else
            Return entityRecord
        End If

    End Function

    ' GET: Setup/Rank
    Function Index() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' Renders the List view with only parentId and EffectiveDate in ViewData. When EffectiveDate
    ''' is not supplied it holds Date's default value. The rows themselves are fetched by the
    ''' ListContent actions.
    ''' </summary>
    Function ListByEffectiveDate(Optional ByVal parentId As Integer = 0, Optional ByVal EffectiveDate As Date = Nothing) As ActionResult
        ViewData("parentId") = parentId
        ViewData("EffectiveDate") = EffectiveDate
        Return View("List")
    End Function

    Function ListContentByEffectiveDate(ByVal EffectiveDate As Date?, Optional ByVal parentId As Integer = 0) As ActionResult
        ViewData("parentId") = parentId
        ViewData("EffectiveDate") = EffectiveDate

        Try
            Dim recordCount As Integer? = 0
            ' EffectiveDate.Value throws when no date was supplied. The general Catch below then
            ' handles it like any other system error and renders an empty list.
            Dim entrylist = RankRepository.ListByEffectiveDate(parentId, EffectiveDate.Value)

            If (entrylist IsNot Nothing) Then recordCount = entrylist.Count
            ' Builds the first page (page 1) of the rows returned for this date. The full row
            ' count is passed in with the page size of 20.
            Dim list As Object = New PaginatedList(Of Rank)(entrylist.AsQueryable(), "RankSummary", 1, pageSize, 9, "Rank", "ListContentPage", New With {.Page = -1, .parentID = parentId}, True, recordCount.Value)
            Return View("ListContent", list)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)

            Return View("ListContent", New List(Of Rank))
        Catch ex As Exception
            ProcessSystemError(ex)

            Return View("ListContent", New List(Of Rank))
        End Try
    End Function

    ''' <summary>
    ''' Serves the other pages of the same date's list, running the same query again and passing the
    ''' requested page. Page and EffectiveDate must both be supplied, because .Value throws
    ''' otherwise, and this action has no Try to catch it.
    ''' </summary>
    Public Function ListContentPage(ByVal Page As Integer?, ByVal parentId As Integer, ByVal EffectiveDate As Date?) As ActionResult
        ViewData("EffectiveDate") = EffectiveDate
        Dim recordCount = New Integer?(0)
        Dim entrylist = RankRepository.ListByEffectiveDate(parentId, EffectiveDate.Value)

        If (entrylist IsNot Nothing) Then recordCount = entrylist.Count
        Dim list As PaginatedList(Of Rank) = New PaginatedList(Of Rank)(entrylist.AsQueryable(), "RankSummary", Page.Value, pageSize, 9, "Rank", "ListContentPage", New With {.Page = -1, .parentID = parentId}, True, recordCount.Value)

        Return View("ListContent", list)
    End Function
#End Region

#Region "Add methods"

    Function AddRank(ByVal EffectiveDate As Date?, Optional ByVal parentId As Integer = 0) As ActionResult
        SetClientSideValidations()
        ViewData("parentId") = parentId
        ViewData("EffectiveDate") = EffectiveDate
        Dim entity As Rank
        Try
            entity = RepositoryInterface.[New]()
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)

            ' After a validation error, validation is cancelled and New is called again, so the
            ' Add view still receives an entity.
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entity = RepositoryInterface.[New]()
        End Try

        Return View("Add", entity)
    End Function
#End Region

#Region "Edit methods"
    ''' <summary>
    ''' Loads the rank by id for the Edit view. If Find raises a validation or any other error, the
    ''' error is processed, validation is cancelled, and a new blank entity is shown instead.
    ''' </summary>
    Function EditRank(ByVal id As Integer, ByVal EffectiveDate As Date?, Optional ByVal parentId As Integer = 0) As ActionResult
        SetClientSideValidations()
        ViewData("parentId") = parentId
        ViewData("EffectiveDate") = EffectiveDate
        Dim entity As Rank
        Try
            entity = RepositoryInterface.Find(id)
        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entity = RepositoryInterface.[New]()
        Catch ex As Exception
            ProcessSystemError(ex)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            entity = RepositoryInterface.[New]()
        End Try

        Return View("Edit", entity)
    End Function
#End Region

#Region "Delete methods"
    Function DeleteRankSchedule(ByVal EffectiveDate As Date?) As ActionResult
        ' Only validation errors are caught, and they are shown as a notice. The response text is
        ' the validation message on failure and DeleteSuccessMessage otherwise, and other
        ' exceptions propagate.
        Try
            RankRepository.DeleteRankSchedule(EffectiveDate)
        Catch ex As ModelValidationException
            DisplayNotice(ex.Message)
            Return Content(ex.Message)
        End Try
        Return Content(DeleteSuccessMessage)
    End Function
#End Region

#Region "New methods"
    ''' <summary>
    ''' Stores the chosen date as SourceDate for the copy dialog view.
    ''' </summary>
    Function CopyRankCriteria(ByVal EffectiveDate As Date?) As ActionResult
        ViewData("SourceDate") = EffectiveDate
        Return View()
    End Function

    ''' <summary>
    ''' Copy data down for a given Rank
    ''' </summary>
    ''' <param name="SourceDate">Effective date for original Rank </param>
    ''' <param name="DestinationDate">Effective date for Rank to be copied</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function CopyRankSchedule(SourceDate As Date, DestinationDate As Date) As JsonResult
        ' The repository result is converted with CInt. If that result is Boolean, VB turns True
        ' into -1 and False into 0. AllowGet lets the JSON be returned to GET requests.
        Dim returnValue As Integer = CInt(RankRepository.CopyRanksSchedule(SourceDate, DestinationDate))
        Return Json(New With {.success = returnValue}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Populate the list class variable to the Effective date dropdown list.
    ''' Then convert this to the distinct property to return all different EffectiveDate
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Function PopulateEffectiveDate() As JsonResult
        ' The effective dates from GetEffectiveDate are returned under the docs key for the
        ' dropdown, and GET requests are allowed.
        Dim returnValue = RankRepository.GetEffectiveDate()
        Return Json(New With {.docs = returnValue}, JsonRequestBehavior.AllowGet)
    End Function
#End Region

End Class
End Namespace
