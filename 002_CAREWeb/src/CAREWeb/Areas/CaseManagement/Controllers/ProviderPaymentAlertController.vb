' Serves provider payment alerts in case management. Each request scopes an alert repository to
' the provider id from the route or the query string and registers its validations and messages.
' It then leaves the standard actions to the inherited list controller. It adds a search by date
' range that renders the same ListContent view.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class ProviderPaymentAlertController
        Inherits EntityListController(Of ProviderPaymentAlert)

        Private ProviderPaymentAlertRepository As CAREData.ProviderPaymentAlertRepository

        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Dim parentId As Integer = CInt(filterContext.RouteData.Values("parentId"))
            ' CInt of a missing value is 0, so the query string is consulted only when the route
            ' has no id.
            If parentId = 0 Then parentId = CInt(filterContext.HttpContext.Request.QueryString("parentId"))
            ProviderPaymentAlertRepository = CAREDataRepository.ProviderPaymentAlertRepository(parentId)
            SetPrimaryRepository(ProviderPaymentAlertRepository)
            CustomPropertyObjectName = "ProviderPaymentAlertsForm"
            AddValidator(ProviderPaymentAlertRepository.ProviderPaymentAlertValidations)
            CreateSuccessMessage = "The need status record was successfully created."
            DeleteSuccessMessage = "The need status record was successfully deleted."
            UpdateSuccessMessage = "The need status record was successfully updated."

            'set defaults
            ViewData("FirstDayofPrevMonth") = New DateTime(Date.Today.Year, Date.Today.Month, 1).AddMonths(-1)

            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Only the provider, the description and the two dates are copied from the form. Every
        ''' other property keeps its value.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim instance As ProviderPaymentAlert = DirectCast(entityRecord, ProviderPaymentAlert)
            PropertyList.Add("ProviderID")
            PropertyList.Add("Description")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            Return If(TryUpdateModel(instance, PropertyList.ToArray(), form.ToValueProvider()),
                      instance, entityRecord)
        End Function

        ''' <summary>
        ''' The filter values are echoed into ViewData so the view can show the search it answered.
        ''' ShowInactive is passed to the repository unchanged.
        ''' </summary>
        Function ListContentBySearchDates(providerID As Integer?, startDate As Date?, stopDate As Date?, ShowInactive As Integer) As ActionResult
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Dim ProviderPayment As List(Of ProviderPaymentAlert)
            Try
                ' On success the view is returned from inside the Try. The code after the handlers
                ' runs only when an error was caught, and it shows an empty list.
                Dim data = ProviderPaymentAlertRepository.ListBydateRange(providerID, startDate, stopDate, ShowInactive)

                Return View("ListContent", data)

            Catch e As ModelValidationException
                ProcessValidationErrors(e, PrimaryRepository)
                ProviderPayment = New List(Of ProviderPaymentAlert)
            Catch e As Exception
                ProcessSystemError(e)
                ProviderPayment = New List(Of ProviderPaymentAlert)
            End Try

            Return View("ListContent", ProviderPayment)
        End Function

    End Class
End Namespace
