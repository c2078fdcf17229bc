' Serves the holiday setup screen, extending the generic list controller with bulk creation, paged
' listing and copy actions. OnActionExecuting wires a holiday repository for the signed-in user
' before every action. Create reads the form to choose one of three paths: a date range up to
' StopDate, several comma-separated dates, or a single record. The two list actions wrap the
' repository's list in a PaginatedList, with 20 rows per page. CriteriaValidator runs a list of
' validations against a form object and reports a combined result.
Imports System.Web.Mvc
Imports System.Collections.Generic
Imports Microsoft.VisualBasic
Imports System.Linq
Imports System.Linq.Expressions
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports CAREData
Imports CAREWeb.CAREWeb.Areas.Setup.Helpers
Imports CAREData.ModelValidation
Namespace CAREWeb.Areas.Setup.Controllers
Public Class HolidayController
    Inherits EntityListController(Of CAREData.Holiday)

    Dim HolidayRepository As HolidayRepository
    Dim Validator As CriteriaValidator
    ''' <summary>
    ''' Rows per page, shared by both paginated list actions.
    ''' </summary>
    Private Const pageSize As Integer = 20


    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, System.Web.HttpContext.Current.User.Identity.Name)

        HolidayRepository = New HolidayRepository(CAREDataRepository.Entities, System.Web.HttpContext.Current.User.Identity.Name)

        SetPrimaryRepository(HolidayRepository)
        CustomPropertyObjectName = "SetupHolidayForm"
        AddValidator(HolidayRepository.HolidayValidator)
        ViewData("SetupItem") = "Holiday"
        ViewData("SetupItemDisplay") = "Holiday"
        ViewData("ActionButton_Width") = "7%"
        ViewData("Date_Width") = "15%"
        ViewData("Name_Width") = "50%"

        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")

        MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Runs before OnActionExecuting, so the validator exists before any action executes.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Validator = New CriteriaValidator()
    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
        Dim record As CAREData.Holiday = DirectCast(entityRecord, CAREData.Holiday)

        '********************************************************************************
        'Establish properties allowed to be modified by the browser form submit
        '********************************************************************************

        'Note - If the model has changed, either manual changes are required in the Model Designer or through a T4 template
        PropertyList.Add("Name")
        PropertyList.Add("Date")
        PropertyList.Add("Federal")

        If (TryUpdateModel(record, PropertyList.ToArray(), form.ToValueProvider)) Then
            Return record
        Else
            Return entityRecord
        End If
    End Function

    '
    ' GET: /Setup/Holiday/
    Function Index() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' Returns the Add view with a blank holiday and records the parent id for the view.
    ''' </summary>
    Public Overloads Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
        'preset rendering
        SetClientSideValidations()
        ViewData("parentId") = parentId

        Dim record As Holiday

        Try

            ' If creating the blank record raises validation errors, they are recorded and the
            ' call is retried with security validation cancelled, so the form still renders.
            record = RepositoryInterface.[New]
        Catch eValidation As ModelValidationException
            ProcessValidationErrors(eValidation, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            record = RepositoryInterface.[New]
        End Try
        Return View(record)
    End Function


    <HttpPost()>
    Overloads Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult
        ViewData("parentId") = parentId
        SetClientSideValidations()

        ' Treats the request as a range only when StopDate has a real value, meaning it is neither
        ' empty nor the placeholder text "Enter Stop Date".
        Dim rangedHoliday As Boolean = form("StopDate") <> "" And form("StopDate") <> "Enter Stop Date"
        ' The date field may hold several values joined by commas, so a value with two
        ' comma-separated entries becomes a list of two.
        Dim dates = form("date").Split(",").ToList()
        Dim multiple As Boolean = dates.Count > 1

        Dim record As Holiday

        Try
            record = RepositoryInterface.[New]
        Catch eValidation As ModelValidationException
            ProcessValidationErrors(eValidation, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            record = RepositoryInterface.[New]
            ' The cancel flag is set only around the retry and cleared again right after it.
            PrimaryRepository.SecurityValidations.CancelValidation = False
        End Try


        Dim entityRecord As Object = record
        entityRecord = BindModel(entityRecord, form)


        ' A zero ID is replaced with the ID posted in the form. Because entityRecord is typed
        ' Object, ID is resolved through late binding.
        If entityRecord.ID IsNot Nothing And entityRecord.ID = 0 Then
            entityRecord.ID = form("ID")
        End If

        Try
            ' A range takes precedence: when StopDate is set, extra comma-separated dates are not
            ' used, and the multiple-date path is reached only without a stop date.
            If (rangedHoliday) Then
                entityRecord = HolidayRepository.CreateRangedHolidays(entityRecord, CDate(form("StopDate")))
            Else
                If (multiple) Then
                    entityRecord = HolidayRepository.CreateMultipleHolidays(entityRecord, dates)
                Else
                    entityRecord = RepositoryInterface.Create(entityRecord)
                End If
            End If

            ' Non-inline listings redirect to Show with a notice. Inline listings render Show
            ' directly with the created record.
            If (InlineStyleListing = False) Then
                DisplayNotice(CreateSuccessMessage)
                Return RedirectToAction("Show", New With {
                    .id = entityRecord.ID,
                    .parentId = parentId
                })
            End If

            Return View("Show", entityRecord)
        Catch eValidation As ModelValidationException
            ProcessValidationErrors(eValidation, PrimaryRepository)
            Return View("Add", entityRecord)
        Catch e As Exception
            ProcessSystemError(e)
            'return to add view
            Return View("Add", entityRecord)
        End Try
    End Function


    ''' <summary>
    ''' Builds the first page of holidays for the given parent. On error, it renders the same view
    ''' with a plain, possibly empty, list instead of a PaginatedList.
    ''' </summary>
    Public Overloads Function HolidayListContent(Optional parentId As Integer = 0) As ActionResult
        ViewData("parentId") = parentId
        Dim entityList As List(Of Holiday)
        Try
            Dim count As Integer? = 0

            entityList = HolidayRepository.List(parentId)
            If entityList IsNot Nothing Then
                ' count stays 0 when the repository returns Nothing.
                count = entityList.Count()
            End If


            Dim paginatedList = New Global.CAREWeb.Helpers.PaginatedList(Of CAREData.Holiday)(entityList.AsQueryable(), "HolidaySummary", 1, pageSize, 9, "Holiday", "HolidayListContentPage", New With {
                    .Page = -1,
                    .parentID = parentId
                },
            True, count)


            Return View("ListContent", paginatedList)

        Catch eValidation As ModelValidationException
            ProcessValidationErrors(eValidation, PrimaryRepository)
            entityList = New List(Of Holiday)
        Catch e As Exception
            ProcessSystemError(e)
            entityList = New List(Of Holiday)
        End Try
        Return View("ListContent", entityList)
    End Function


    ''' <summary>
    ''' Serves later pages. A Nothing list is replaced with an empty one, so the page builds with
    ''' zero rows. Page must have a value, because Page.Value is read directly.
    ''' </summary>
    Public Overloads Function HolidayListContentPage(Page As Integer?, Optional parentId As Integer = 0) As ActionResult
        Dim count As Integer? = 0

        Dim entityList = HolidayRepository.List(parentId)
        If entityList IsNot Nothing Then
            count = entityList.Count()
        End If


        Dim paginatedList = New Global.CAREWeb.Helpers.PaginatedList(Of CAREData.Holiday)(If(entityList, New List(Of Holiday)).AsQueryable(), "HolidaySummary", Page.Value, pageSize, 5, "Holiday", "HolidayListContentPage", New With {
                    .Page = -1,
                    .parentID = parentId
                },
            True, count)

        Return View("ListContent", paginatedList)
    End Function

    ''' <summary>
    ''' Hands the date string and year to the repository and always answers with result 0, including
    ''' for GET requests.
    ''' </summary>
    Public Function CopyFedsHolidays(ByVal Dates As String, ByVal Year As Integer) As JsonResult
        HolidayRepository.CreateFedsHolidays(Dates, Year)
        Return Json(New With {
                    .result = 0
                }, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Changes data for all providers, so it accepts only POST requests that carry an anti-forgery
    ''' token.
    ''' </summary>
    <HttpPost()>
    <ValidateAntiForgeryToken()>
    Public Function CopyToAllProviders() As JsonResult
        HolidayRepository.CopyToAllProviders()
        Return Json(New With {
                    .result = 0
                }, JsonRequestBehavior.AllowGet)
    End Function

    <HttpGet()>
    Function HolidaySelector() As ActionResult
        ' Uses the year one month from today, so in December the selector already shows the
        ' following year's federal holidays.
        Dim year As Integer = DatePart(DateInterval.Year, DateAdd(DateInterval.Month, 1, Date.Today))
        ViewData("Year") = year
        ViewData("HolidayList") = CAREDataRepository.Entities.lstFederalHolidays(year)
        Return View()
    End Function

    <HttpGet()>
    Function HolidaySelectorDetail(Year As Integer) As ActionResult
        ViewData("Year") = Year
        ViewData("HolidayList") = CAREDataRepository.Entities.lstFederalHolidays(Year)
        Return View("_HolidaySelectorDetail")
    End Function
End Class

''' <summary>
''' Checks a form object against a list of validations, which starts empty in the constructor.
''' </summary>
Public Class CriteriaValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Object)

    Public FormData As Object

    Public Sub New()
        MyBase.New()
        Validations = New List(Of ValidationBase)
    End Sub


    ''' <summary>
    ''' Stores the form, then runs every validation without stopping at the first failure. Any
    ''' failure lowers IsValid to False; this method never sets it back to True.
    ''' </summary>
    Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object).Validate
        Me.FormData = FormData
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.FormData) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
End Class
End Namespace
