' Serves the setup screens for food program eligibility rows, filtered by parentId and effective
' date. OnActionExecuting prepares a repository for the current request and sets the view
' settings. The list actions page the rows through ListContentPage, and its links repeat the date
' and IsNew filters. AddEligibility prepares a blank row, and CopyEligibilitySchedule copies one
' date's rows to another date through the repository.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Setup.Controllers
Public Class FoodProgramEligibilityController
    Inherits EntityListController(Of FoodProgramEligibility)
    Dim FoodProgramEligibilityRepository As FoodProgramEligibilityRepository
    Const pageSize As Integer = 20

    ''' <summary>
    ''' The eligibility repository shares the Entities of the new CAREDataRepository. The base
    ''' handler is called only after the repository, validator and messages are set.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
        FoodProgramEligibilityRepository = New CAREData.FoodProgramEligibilityRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(FoodProgramEligibilityRepository)
        CustomPropertyObjectName = "SetupFoodProgramEligibilityForm"
        AddValidator(FoodProgramEligibilityRepository.FoodProgramEligibilityValidator)

        ViewData("SetupItem") = "FoodProgramEligibility"
        ViewData("SetupItemDisplay") = "Food Program Eligibility"

        ' These six column widths add up to exactly 100% (9 + 50 + 14 + 9 × 3).
        ViewData("ActionButton_Width") = "9%"
        ViewData("FoodProgramEligibilityStatusID_Width") = "50%"
        ViewData("EffectiveDate_Width") = "14%"
        ViewData("FamilySize_Width") = "9%"
        ViewData("IncomeStart_Width") = "9%"
        ViewData("IncomeStop_Width") = "9%"

        ViewData("UserName") = User.Identity.Name

        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Binds only these five properties. Both return paths give back the same instance, and any
    ''' binding errors stay in ModelState.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim FoodProgramEligibilityRecord = CType(entityRecord, FoodProgramEligibility)

        PropertyList.Add("FoodProgramEligibilityStatusID")
        PropertyList.Add("EffectiveDate")
        PropertyList.Add("FamilySize")
        PropertyList.Add("IncomeStart")
        PropertyList.Add("IncomeStop")

        If TryUpdateModel(FoodProgramEligibilityRecord, PropertyList.ToArray, form.ToValueProvider) Then
            Return FoodProgramEligibilityRecord
        End If

        Return entityRecord
    End Function

    Function Index() As ActionResult
        Return View()
    End Function

    Function ListByEffectiveDate(Optional parentId As Integer = 0, Optional IsNew As Boolean = False, Optional EffectiveDate As DateTime = Nothing) As ActionResult
        ViewData("parentId") = parentId
        ViewData("EffectiveDate") = EffectiveDate
        ViewData("IsNew") = IsNew
        Return View("List")
    End Function

    ''' <summary>
    ''' IsNew is only handed to the view here, and the repository query always runs with parentId
    ''' and the date.
    ''' </summary>
    Function ListContentByEffectiveDate(EffectiveDate As DateTime?, IsNew As Boolean, Optional parentId As Integer = 0) As ActionResult
        ViewData("parentId") = parentId
        ViewData("EffectiveDate") = EffectiveDate
        ViewData("IsNew") = IsNew

        Dim ItemCount As Integer? = 0
        Dim lst As List(Of FoodProgramEligibility)

        Try
            lst = FoodProgramEligibilityRepository.ListByEffectiveDate(parentId, EffectiveDate)

            If (lst IsNot Nothing) Then
                ItemCount = lst.Count
            End If

            ' Putting EffectiveDate and IsNew in the route values lets each pager link repeat the
            ' same query in ListContentPage.
            Dim paginatedList As New Global.CAREWeb.Helpers.PaginatedList(Of FoodProgramEligibility)(lst.AsQueryable, "FoodProgramEligibilitySummary", 1, pageSize, 9, "FoodProgramEligibility", "ListContentPage", New With {.Page = -1, .parentId = parentId, .EffectiveDate = EffectiveDate, .IsNew = IsNew}, True, ItemCount)

            Return View("ListContent", paginatedList)

        Catch ex As CAREData.ModelValidation.ModelValidationException

            ' After recording the error, the view receives a plain empty list instead of a
            ' PaginatedList.
            ProcessValidationErrors(ex, PrimaryRepository)

            lst = New List(Of FoodProgramEligibility)

        Catch ex As Exception

            ProcessSystemError(ex)

            lst = New List(Of FoodProgramEligibility)

        End Try

        Return View("ListContent", lst)
    End Function

    ''' <summary>
    ''' Has no error handling, so an exception from the repository reaches the caller.
    ''' </summary>
    Function ListContentPage(Page As Integer?, parentId As Integer, EffectiveDate As DateTime?, IsNew As Boolean) As ActionResult
        ViewData("EffectiveDate") = EffectiveDate
        ViewData("IsNew") = IsNew

        Dim ItemCount As Integer? = 0

        Dim skip As Integer? = Page * 10

        Dim lst As List(Of FoodProgramEligibility)

        lst = FoodProgramEligibilityRepository.ListByEffectiveDate(parentId, EffectiveDate)

        If (lst IsNot Nothing) Then
            ItemCount = lst.Count
        End If

        Dim paginatedList As New Global.CAREWeb.Helpers.PaginatedList(Of FoodProgramEligibility)(lst.AsQueryable, "FoodProgramEligibilitySummary", Page, pageSize, 9, "FoodProgramEligibility", "ListContentPage", New With {.Page = -1, .parentId = parentId, .EffectiveDate = EffectiveDate, .IsNew = IsNew}, True, ItemCount)

        Return View("ListContent", paginatedList)
    End Function

    ''' <summary>
    ''' If New raises a validation error, the error is recorded and security validation is
    ''' cancelled. The repository is then asked again so the Add form can still render.
    ''' </summary>
    Public Function AddEligibility(EffectiveDate As DateTime?, Optional parentId As Integer = 0) As ActionResult

        ViewData("EffectiveDate") = EffectiveDate

        SetClientSideValidations()

        ViewData("parentId") = parentId

        Dim FoodProgramEligibility As FoodProgramEligibility
        Try
            FoodProgramEligibility = RepositoryInterface.New()
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            FoodProgramEligibility = RepositoryInterface.New()
        End Try
        Return View("Add", FoodProgramEligibility)
    End Function

    ''' <summary>
    ''' Renders the copy form with the source date carried in ViewData as SourceDate.
    ''' </summary>
    Function CopyEligibilityCriteria(EffectiveDate As DateTime?) As ActionResult
        ViewData("SourceDate") = EffectiveDate
        Return View()
    End Function

    ''' <summary>
    ''' Accepts only POST requests that carry a valid anti-forgery token. The repository's Boolean
    ''' result is sent as -1 for True and 0 for False.
    ''' </summary>
    <HttpPost()>
    <ValidateAntiForgeryToken()>
    Function CopyEligibilitySchedule(SourceDate As DateTime, DestinationDate As DateTime) As JsonResult

        Dim success As Integer = If(FoodProgramEligibilityRepository.CopyEligibilitySchedule(SourceDate, DestinationDate), -1, 0)

        Return Json(New With {.success = success}, JsonRequestBehavior.AllowGet)

    End Function

End Class
End Namespace
