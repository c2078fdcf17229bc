' Serves the setup screens for family fee schedule rows, which are grouped by description,
' effective date and family size. Before each action, OnActionExecuting builds a repository for
' the current request and sets the view settings. ListByEffectiveDate renders only the page shell.
' ListContentByEffectiveDate and ListContentPage fetch the rows and wrap them in a PaginatedList
' whose links call back into ListContentPage. Delete, copy and date lookup answer client scripts
' with text or JSON.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.Setup.Controllers
Public Class FamilyFeeScheduleController
    Inherits EntityListController(Of FamilyFeeSchedule)
    ''' <summary>
    ''' OnActionExecuting assigns this on every action, so each request gets its own repository
    ''' bound to the current user name.
    ''' </summary>
    Dim FamilyFeeScheduleRepository As FamilyFeeScheduleRepository
    Const pageSize As Integer = 20

    ''' <summary>
    ''' The fee repository is built over the Entities of the CAREDataRepository created just before
    ''' it, so both use the same data. MyBase.OnActionExecuting runs last, after the repository,
    ''' validator and messages are in place.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
        FamilyFeeScheduleRepository = New CAREData.FamilyFeeScheduleRepository(CAREDataRepository.Entities, User.Identity.Name)
        SetPrimaryRepository(FamilyFeeScheduleRepository)
        CustomPropertyObjectName = "SetupFamilyFeeScheduleForm"
        AddValidator(FamilyFeeScheduleRepository.FamilyFeeScheduleValidator)

        ViewData("SetupItem") = "FamilyFeeSchedule"
        ViewData("SetupItemDisplay") = "Family Fee Schedule"

        ' These eight column widths add up to 86% (7 + 30 + 14 + 7 × 5).
        ViewData("ActionButton_Width") = "7%"
        ViewData("FamilyFeeDescriptionID_Width") = "30%"
        ViewData("EffectiveDate_Width") = "14%"
        ViewData("FamilySize_Width") = "7%"
        ViewData("FamilyIncome_Width") = "7%"
        ViewData("FTDailyFee_Width") = "7%"
        ViewData("PTDailyFee_Width") = "7%"
        ViewData("HourlyFee_Width") = "7%"

        ViewData("UserName") = User.Identity.Name

        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ViewData("UserAgent") = Request.Headers("User-Agent")
        MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Binds only the listed properties from the posted form. CType on a reference does not copy
    ''' it, so both return paths hand back the same instance. The result of TryUpdateModel only
    ''' picks the path, and binding errors stay in ModelState.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim FamilyFeeScheduleRecord = CType(entityRecord, FamilyFeeSchedule)

        PropertyList.Add("FamilyFeeDescriptionID")
        PropertyList.Add("EffectiveDate")
        PropertyList.Add("FamilySize")
        PropertyList.Add("FamilyIncome")
        PropertyList.Add("RateTypeID")
        PropertyList.Add("FTFee")
        PropertyList.Add("PTFee")
        PropertyList.Add("HourlyFee")
        PropertyList.Add("FTDailyReimbursementRate")
        PropertyList.Add("PTDailyReimbursementRate")

        If TryUpdateModel(FamilyFeeScheduleRecord, PropertyList.ToArray, form.ToValueProvider) Then
            Return FamilyFeeScheduleRecord
        End If

        Return entityRecord
    End Function

    Function Index() As ActionResult
        Return View()
    End Function

    ''' <summary>
    ''' The filters pass through ViewData so the view can request the rows separately. An omitted
    ''' EffectiveDate arrives as the default DateTime.
    ''' </summary>
    Function ListByEffectiveDate(Optional parentId As Integer = 0, Optional DescriptionID As Integer = 0, Optional Size As Integer = 0,
                                 Optional IsNew As Boolean = False, Optional EffectiveDate As DateTime = Nothing) As ActionResult

        ViewData("parentId") = parentId
        ViewData("EffectiveDate") = EffectiveDate
        ViewData("DescriptionID") = DescriptionID
        ViewData("Size") = Size
        ViewData("IsNew") = IsNew
        Return View("List")
    End Function

    Function ListContentByEffectiveDate(EffectiveDate As DateTime?, DescriptionID As Integer?, Size As Integer?, IsNew As Boolean, Optional parentId As Integer = 0) As ActionResult
        ViewData("parentId") = parentId
        ViewData("EffectiveDate") = EffectiveDate
        ViewData("DescriptionID") = DescriptionID
        ViewData("Size") = Size
        ViewData("IsNew") = IsNew

        Dim ItemCount As Integer? = 0
        Dim lst As List(Of FamilyFeeSchedule) = Nothing
        Try
            ' When IsNew is True, no query runs and lst stays Nothing. ItemCount then stays 0 and
            ' the pager is built over an empty list, giving an empty grid.
            If Not IsNew Then
                lst = FamilyFeeScheduleRepository.ListByEffectiveDate(DescriptionID, EffectiveDate, Size)
            End If

            If (lst IsNot Nothing) Then
                ItemCount = lst.Count
            End If

            ' Always starts at page 1. The route values point the pager's links at ListContentPage
            ' with the same parentId.
            Dim paginatedList As New Global.CAREWeb.Helpers.PaginatedList(Of FamilyFeeSchedule)(If(lst, New List(Of FamilyFeeSchedule)).AsQueryable, "FamilyFeeScheduleSummary", 1, pageSize, 9, "FamilyFeeSchedule", "ListContentPage", New With {.Page = -1, .parentId = parentId}, True, ItemCount)

            Return View("ListContent", paginatedList)

        Catch ex As CAREData.ModelValidation.ModelValidationException

            ' On either kind of failure, the error goes to the base handlers. The view then gets a
            ' plain empty list instead of a PaginatedList.
            ProcessValidationErrors(ex, PrimaryRepository)

            lst = New List(Of FamilyFeeSchedule)

        Catch ex As Exception

            ProcessSystemError(ex)

            lst = New List(Of FamilyFeeSchedule)

        End Try

        Return View("ListContent", lst)
    End Function

    ''' <summary>
    ''' Runs the same query as ListContentByEffectiveDate, but at the requested page. It has no
    ''' IsNew check and no error handling, so repository exceptions reach the caller.
    ''' </summary>
    Function ListContentPage(Page As Integer?, parentId As Integer, EffectiveDate As DateTime?, DescriptionID As Integer?, Size As Integer?, IsNew As Boolean) As ActionResult
        ViewData("EffectiveDate") = EffectiveDate
        ViewData("DescriptionID") = DescriptionID
        ViewData("Size") = Size
        ViewData("IsNew") = IsNew

        Dim ItemCount As Integer? = 0

        Dim skip As Integer? = Page * 10
        Dim lst As List(Of FamilyFeeSchedule)
        lst = FamilyFeeScheduleRepository.ListByEffectiveDate(DescriptionID, EffectiveDate, Size)

        If (lst IsNot Nothing) Then
            ItemCount = lst.Count
        End If

        Dim paginatedList As New Global.CAREWeb.Helpers.PaginatedList(Of FamilyFeeSchedule)(lst.AsQueryable, "FamilyFeeScheduleSummary", Page, pageSize, 9, "FamilyFeeSchedule", "ListContentPage", New With {.Page = -1, .parentId = parentId}, True, ItemCount)
        Return View("ListContent", paginatedList)
    End Function

    ''' <summary>
    ''' If creating the blank row raises a validation error, the error is recorded and security
    ''' validation is cancelled on the primary repository. New is then called once more so the form
    ''' still renders, which is why the flag is set before the retry.
    ''' </summary>
    Public Function AddFee(EffectiveDate As DateTime?, DescriptionID As Integer?, IsNew As Boolean, Optional parentId As Integer = 0) As ActionResult
        ViewData("EffectiveDate") = EffectiveDate
        ViewData("FamilyFeeDescriptionID") = DescriptionID
        ViewData("IsNew") = IsNew
        SetClientSideValidations()

        ViewData("parentId") = parentId

        Dim FamilyFeeSchedule As FamilyFeeSchedule
        Try
            FamilyFeeSchedule = RepositoryInterface.New()
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            FamilyFeeSchedule = RepositoryInterface.New()
        End Try
        Return View("Add", FamilyFeeSchedule)

    End Function

    ''' <summary>
    ''' Answers with plain text, either the success message or the validation message. The
    ''' validation message is also shown as a notice. Other exceptions are not caught.
    ''' </summary>
    Function DeleteFeeSchedule(DescriptionID As Integer, EffectiveDate As Date?) As ActionResult
        Try
            FamilyFeeScheduleRepository.DeleteFeeSchedule(DescriptionID, EffectiveDate)
        Catch ex As CAREData.ModelValidation.ModelValidationException
            DisplayNotice(ex.Message)
            Return Content(ex.Message)
        End Try

        Return Content(DeleteSuccessMessage)
    End Function

    Function CopyFeesCriteria(DescriptionID As Integer, EffectiveDate As DateTime?) As ActionResult
        ViewData("SourceDate") = EffectiveDate
        ViewData("SourceDescriptionID") = DescriptionID
        Return View()
    End Function

    ''' <summary>
    ''' The repository's Boolean result maps to -1 for True and 0 for False. AllowGet lets the JSON
    ''' be returned to GET requests.
    ''' </summary>
    Function CopyFeeSchedule(SourceDescriptionID As Integer, SourceDate As DateTime, DestinationDate As DateTime, DestinationDescriptionID As Integer) As JsonResult

        Dim success As Integer = If(FamilyFeeScheduleRepository.CopyFeeSchedule(SourceDescriptionID, SourceDate, DestinationDate, DestinationDescriptionID), -1, 0)
        Return Json(New With {.success = success}, JsonRequestBehavior.AllowGet)

    End Function

    ''' <summary>
    ''' The repository's string-to-string dictionary for the description is returned to the client
    ''' under the docs property.
    ''' </summary>
    Function PopulateEffectiveDate(DescriptionID As Integer) As JsonResult

        Dim EffectiveBySizeDic As Dictionary(Of String, String) = FamilyFeeScheduleRepository.GetEffectiveDate(DescriptionID)
        Return Json(New With {.docs = EffectiveBySizeDic}, JsonRequestBehavior.AllowGet)
    End Function
End Class
End Namespace
