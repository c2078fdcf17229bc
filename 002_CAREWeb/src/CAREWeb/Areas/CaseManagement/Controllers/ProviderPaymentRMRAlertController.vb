' Serves provider payment alerts tied to a child, a provider and a schedule. Each request scopes
' an alert repository to the parent id from the route or the query string. The actions here put
' the child, provider and date filters into ViewData before they list or add alerts.
' ListContentAlert and ListContentBySearchDates take the same filters but call different
' repository queries. Both render the ListContent view, and an error in either falls back to an
' empty list.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class ProviderPaymentRMRAlertController
        Inherits EntityListController(Of ProviderPaymentRMRAlert)

        Private ProviderPaymentRMRAlertRepository As CAREData.ProviderPaymentRMRAlertRepository

        Protected Overrides Sub OnActionExecuting(filterContext As Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            Dim parentId As Integer = CInt(filterContext.RouteData.Values("parentId"))
            ' A missing route value converts to 0, which triggers the query string lookup.
            If parentId = 0 Then parentId = CInt(filterContext.HttpContext.Request.QueryString("parentId"))
            ProviderPaymentRMRAlertRepository = CAREDataRepository.ProviderPaymentRMRAlertRepository(parentId)
            SetPrimaryRepository(ProviderPaymentRMRAlertRepository)
            AddValidator(ProviderPaymentRMRAlertRepository.ProviderPaymentRMRAlertValidations)
            CreateSuccessMessage = "The need status record was successfully created."
            DeleteSuccessMessage = "The need status record was successfully deleted."
            UpdateSuccessMessage = "The need status record was successfully updated."
            ' The current user's id is put in ViewData before every action, so every view can read
            ' it.
            ViewData("CurrentUserID") = CAREDataRepository.UserID
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Binds only these six properties from the form, leaving all others untouched.
        ''' </summary>
        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim instance As ProviderPaymentRMRAlert = DirectCast(entityRecord, ProviderPaymentRMRAlert)
            PropertyList.Add("ProviderID")
            PropertyList.Add("ChildID")
            PropertyList.Add("ScheduleID")
            PropertyList.Add("Description")
            PropertyList.Add("StartDate")
            PropertyList.Add("StopDate")
            Return If(TryUpdateModel(instance, PropertyList.ToArray(), form.ToValueProvider()),
                      instance, entityRecord)
        End Function

        ''' <summary>
        ''' Returns the List view with no model. Only the filter values travel, through ViewData.
        ''' </summary>
        Function ListAlert(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As ActionResult
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            Return View("List")
        End Function

        Function ListContentAlert(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As ActionResult
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Dim ProviderPayment As List(Of ProviderPaymentRMRAlert)
            Try
                ' A successful query returns from inside the Try. The final return runs only after
                ' an error was caught.
                Dim data = ProviderPaymentRMRAlertRepository.ListByChildProvider(childID, providerID, startDate, stopDate)

                Return View("ListContent", data)

            Catch e As ModelValidationException
                ProcessValidationErrors(e, PrimaryRepository)
                ProviderPayment = New List(Of ProviderPaymentRMRAlert)
            Catch e As Exception
                ProcessSystemError(e)
                ProviderPayment = New List(Of ProviderPaymentRMRAlert)
            End Try

            Return View("ListContent", ProviderPayment)
        End Function

        ''' <summary>
        ''' Uses the same filters and the same view as ListContentAlert, but the rows come from the
        ''' repository's ListBydateRange query.
        ''' </summary>
        Function ListContentBySearchDates(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As ActionResult
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Dim ProviderPayment As List(Of ProviderPaymentRMRAlert)
            Try
                Dim data = ProviderPaymentRMRAlertRepository.ListBydateRange(childID, providerID, startDate, stopDate)

                Return View("ListContent", data)

            Catch e As ModelValidationException
                ProcessValidationErrors(e, PrimaryRepository)
                ProviderPayment = New List(Of ProviderPaymentRMRAlert)
            Catch e As Exception
                ProcessSystemError(e)
                ProviderPayment = New List(Of ProviderPaymentRMRAlert)
            End Try

            Return View("ListContent", ProviderPayment)
        End Function

        ''' <summary>
        ''' Prepares a blank alert for the Add view and puts the child, provider and dates from the
        ''' request into ViewData.
        ''' </summary>
        Public Function AddAlert(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As ActionResult
            ViewData("ChildID") = childID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            SetClientSideValidations()
            Dim instance As ProviderPaymentRMRAlert
            Try
                ' A validation refusal is recorded, and the record is fetched again with security
                ' validation cancelled. Unlike the Create path elsewhere, CancelValidation is not
                ' set back afterward in this action.
                instance = RepositoryInterface.New
            Catch e As ModelValidationException
                ProcessValidationErrors(e, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True ' This hides the security errors
                instance = RepositoryInterface.New
            End Try
            Return View("Add", instance)
        End Function

    End Class
End Namespace
