' Handles the setup screens for SchoolDistrictVacation records that belong to the parent named by
' parentId. OnActionExecuting builds the repository, validator and messages for each request. Add
' and ListContent override the base actions so that creating and listing are limited to that
' parent, and ListContentPage serves later pages. GetSchoolDistrictVacation returns one record's
' id and name as JSON for client scripts.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Setup.Controllers
Public Class SchoolDistrictVacationController
    Inherits EntityListController(Of SchoolDistrictVacation)
    Dim SchoolDistrictVacationRepository As SchoolDistrictVacationRepository
    Const pageSize As Integer = 20

    ''' <summary>
    ''' The base handler runs last, so the repository, validator and messages are already set when
    ''' it runs.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
        SchoolDistrictVacationRepository = New CAREData.SchoolDistrictVacationRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(SchoolDistrictVacationRepository)
        CustomPropertyObjectName = "SetupSchoolDistrictVacationForm"
        AddValidator(SchoolDistrictVacationRepository.SchoolDistrictVacationValidator)

        ViewData("SetupItem") = "SchoolDistrictVacation"
        ViewData("SetupItemDisplay") = "School District Vacation"
        ViewData("ActionButton_Width") = "7%"
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Only these four properties are taken from the form. Both return paths give back the same
    ''' instance.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim SchoolDistrictVacationRecord = CType(entityRecord, SchoolDistrictVacation)

        PropertyList.Add("Name")
        PropertyList.Add("StartDate")
        PropertyList.Add("StopDate")
        PropertyList.Add("SchoolDistrictID")

        If TryUpdateModel(SchoolDistrictVacationRecord, PropertyList.ToArray, form.ToValueProvider) Then
            Return SchoolDistrictVacationRecord
        End If

        Return entityRecord
    End Function

    Function Index() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' Creates the record through the EntityRepository overload that takes parentId. After a
    ''' validation error, security validation is cancelled and the parameterless New is used
    ''' instead.
    ''' </summary>
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
        SetClientSideValidations()

        ViewData("parentId") = parentId

        Dim SchoolDistrictVacation As SchoolDistrictVacation
        Try
            SchoolDistrictVacation = DirectCast(SchoolDistrictVacationRepository, EntityRepository(Of CAREData.SchoolDistrictVacation)).[New](parentId)
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            SchoolDistrictVacation = RepositoryInterface.New()
        End Try
        Return View(SchoolDistrictVacation)
    End Function

    ''' <summary>
    ''' Lists only the parent's records, starting at page 1. On an error, the view gets a plain
    ''' empty list instead of a PaginatedList.
    ''' </summary>
    Public Overrides Function ListContent(Optional parentId As Integer = 0) As ActionResult

        Dim ItemCount As Integer? = 0
        Dim lst As List(Of SchoolDistrictVacation)

        Try
            lst = SchoolDistrictVacationRepository.List(parentId)

            If (lst IsNot Nothing) Then
                ItemCount = lst.Count
            End If

            Dim paginatedList As New Global.CAREWeb.Helpers.PaginatedList(Of SchoolDistrictVacation)(lst.AsQueryable, "SchoolDistrictVacationSummary", 1, pageSize, 9, "SchoolDistrictVacation", "ListContentPage", New With {.Page = -1, .parentId = parentId}, True, ItemCount)

            Return View("ListContent", paginatedList)

        Catch ex As CAREData.ModelValidation.ModelValidationException

            ProcessValidationErrors(ex, PrimaryRepository)

            lst = New List(Of SchoolDistrictVacation)

        Catch ex As Exception

            ProcessSystemError(ex)

            lst = New List(Of SchoolDistrictVacation)

        End Try

        Return View("ListContent", lst)
    End Function

    ''' <summary>
    ''' Serves the later pages requested by the pager links. It has no error handling, so exceptions
    ''' reach the caller.
    ''' </summary>
    Function ListContentPage(Page As Integer?, parentId As Integer) As ActionResult

        Dim ItemCount As Integer? = 0

        Dim skip As Integer? = Page * 10

        Dim lst As List(Of SchoolDistrictVacation)

        lst = SchoolDistrictVacationRepository.List(parentId)

        If (lst IsNot Nothing) Then
            ItemCount = lst.Count
        End If

        Dim paginatedList As New Global.CAREWeb.Helpers.PaginatedList(Of SchoolDistrictVacation)(lst.AsQueryable, "SchoolDistrictVacationSummary", Page, pageSize, 9, "SchoolDistrictVacation", "ListContentPage", New With {.Page = -1, .parentId = parentId}, True, ItemCount)

        Return View("ListContent", paginatedList)
    End Function

    ''' <summary>
    ''' Looks the record up by ID and returns only its id and name. AllowGet lets the JSON be
    ''' returned to GET requests.
    ''' </summary>
    Public Function GetSchoolDistrictVacation(ID As Integer) As JsonResult

        Dim SchoolDistrictVacation As SchoolDistrictVacation = SchoolDistrictVacationRepository.Find(ID)

        Return Json(New With {.id = SchoolDistrictVacation.ID, .name = SchoolDistrictVacation.Name}, JsonRequestBehavior.AllowGet)
    End Function
End Class
End Namespace
