' Serves the family fee projection results of one family. OnActionExecuting wires a per-request
' data repository, the primary repository, validators, messages and a security rights object into
' the inherited list controller before each action runs. Index proposes next month as the date
' range. ListByDateRange renders the list for a family and range, and ListContentByDateRange
' queries its rows. BindModel limits form binding to five fee fields.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.FamilyFee.Controllers
    Public Class FamilyFeeProjectionResultController
        Inherits EntityListController(Of CAREData.FamilyFeeProjectionResult)

        Private FamilyFeeProjectionResultRepository As CAREData.FamilyFeeProjectionResultRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The repository is built per request from the shared context and the signed-in user's
            ' name, and every later step in this method reads from it.
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ' CInt of a missing route value gives 0, so a route without parentId falls through to
            ' the query string, which likewise yields 0 when absent.
            Dim parentId As Integer = CInt(filterContext.RouteData.Values("parentId"))
            If parentId = 0 Then
                parentId = CInt(filterContext.HttpContext.Request.QueryString("parentId"))
            End If
            FamilyFeeProjectionResultRepository = CAREDataRepository.FamilyFeeProjectionResultRepository()
            SetPrimaryRepository(FamilyFeeProjectionResultRepository)

            CustomPropertyObjectName = "FamilyFeeProjectionResultForm"

            AddValidator(FamilyFeeProjectionResultRepository.ContactValidators)

            CreateSuccessMessage = "The family contact record was successfully created."
            DeleteSuccessMessage = "The family contact record was successfully deleted."
            UpdateSuccessMessage = "The family contact record was successfully updated."

            ' Rights are looked up under this literal object key and handed to the views through
            ' ViewData under "SecurityObject_9600".
            Dim objectRights_9600 = CAREDataRepository.SecurityRepository.FindObjectRights("FamilyFeeprojectionForm_9600")
            ViewData("SecurityObject_9600") = objectRights_9600

            ' The base handler runs last, after the repository, validators and messages above are
            ' in place.
            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
            ' projectionResult is the same object as entityRecord, so both returns give the
            ' same instance, possibly partly updated. Only the names in PropertyList are bound
            ' from the form.
            Dim projectionResult = DirectCast(entityRecord, CAREData.FamilyFeeProjectionResult)
            ' These five names are appended to the inherited PropertyList, so TryUpdateModel
            ' ignores any other form field.
            PropertyList.Add("CareTimeID")
            PropertyList.Add("RateTypeID")
            PropertyList.Add("Rate")
            PropertyList.Add("Units")
            PropertyList.Add("Total")


            If TryUpdateModel(projectionResult, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return projectionResult
            End If
            Return entityRecord
        End Function


        Function Index() As ActionResult
            Dim CurrentDate As DateTime = DateTime.Now

            ' Example: on any day in March, CurrentMonth is 1 March, StartDate becomes 1 April and
            ' StopDate is 1 May minus one day, 30 April, so the default range is the whole next
            ' month.
            Dim CurrentMonth = New DateTime(CurrentDate.Year, CurrentDate.Month, 1)
            ViewData("StartDate") = DateAdd(DateInterval.Month, 1, CurrentMonth)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 2, CurrentMonth))

            Return View()
        End Function


        ''' <summary>
        ''' Only stores the family and range for the List view; no rows are loaded here.
        ''' ListContentByDateRange takes the same three parameters and runs the query.
        ''' </summary>
        <System.Web.Mvc.HttpGet>
        Function ListByDateRange(ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal StopDate As Date) As ActionResult
            ViewData("FamilyID") = FamilyID
            ViewData("StartDate") = StartDate
            ViewData("StopDate") = StopDate
            Return View("List")
        End Function

        <System.Web.Mvc.HttpGet>
        Function ListContentByDateRange(ByVal FamilyID As Integer, ByVal StartDate As Date, ByVal StopDate As Date) As ActionResult
            ViewData("FamilyID") = FamilyID
            ViewData("StartDate") = StartDate
            ViewData("StopDate") = StopDate
            Dim result As List(Of CAREData.FamilyFeeProjectionResult)
            ' A validation failure is reported through ProcessValidationErrors and any other
            ' exception through ProcessSystemError; either way an empty list is rendered, so the
            ' ListContent view still gets a model.
            Try
                result = FamilyFeeProjectionResultRepository.ListByDateRange(FamilyID, StartDate, StopDate)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, FamilyFeeProjectionResultRepository)
                result = New List(Of CAREData.FamilyFeeProjectionResult)()
            Catch ex As Exception
                ProcessSystemError(ex)
                result = New List(Of CAREData.FamilyFeeProjectionResult)()
            End Try
            Return View("ListContent", result)
        End Function

    End Class
End Namespace
