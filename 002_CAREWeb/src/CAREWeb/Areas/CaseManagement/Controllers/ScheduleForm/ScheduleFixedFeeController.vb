' Manages the fixed fees attached to one schedule, reusing the base entity list controller for
' most of the work. OnActionExecuting scopes the fee repository to the parent schedule id and
' registers its validations. It also sets a flag from whether the 8501 queue lists any entries for
' that schedule. List and ListContent ask the schedule repository whether payments still allow
' changes and show a notice when they do not. BindModel limits the form fields copied onto a fee.
' Add builds a blank record together with the client-side validations for the form.
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Web.Mvc

Namespace CAREWeb.Areas.CaseManagement.Controllers.ScheduleForm
    Public Class ScheduleFixedFeeController
        Inherits EntityListController(Of ScheduleFixedFee)

        Private ScheduleFixedFeeRepository As ScheduleFixedFeeRepository
        Private ScheduleRepository As ScheduleRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

            Dim ParentID As Integer = CInt(filterContext.RouteData.Values("parentId"))
            ' A parentId missing from the route data converts to 0, so the query string is tried
            ' next; if both lack it, the fee repository and queue lookup use 0.
            If ParentID = 0 Then ParentID = CInt(filterContext.HttpContext.Request.QueryString("parentId"))
            ScheduleFixedFeeRepository = CAREDataRepository.ScheduleFixedFeeRepository(ParentID)

            SetPrimaryRepository(ScheduleFixedFeeRepository)
            AddValidator(ScheduleFixedFeeRepository.ScheduleFixedFeeValidations)

            Dim AuthorizedCount As Integer = CAREDataRepository._8501QueueRepository().ListBySchedule(ParentID).Count
            ' Any entry listed for the schedule sets the flag to 1 and none sets 0; a count of 3,
            ' for example, gives 1.
            ViewData("HasFamilyLockedBy8501") = If(AuthorizedCount <= 0, 0, 1)

            CreateSuccessMessage = "The fee was successfully created."
            DeleteSuccessMessage = "The fee was successfully deleted."
            UpdateSuccessMessage = "The fee was successfully updated."

            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' Nine fee fields are copied from the form, and the same object is returned whether or not
        ''' the bind succeeds.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            Dim scheduleFixedFee As ScheduleFixedFee = entityRecord
            PropertyList.Add("ScheduleID")
            PropertyList.Add("FeeDate")
            PropertyList.Add("FixedFeeTypeID")
            PropertyList.Add("Description")
            PropertyList.Add("Amount")
            PropertyList.Add("AppliesTo")
            PropertyList.Add("ProgramID")
            PropertyList.Add("Recurrence")
            PropertyList.Add("PaidByParent")

            If TryUpdateModel(scheduleFixedFee, PropertyList.ToArray(), form.ToValueProvider()) Then
                Return scheduleFixedFee
            Else
                Return entityRecord
            End If

        End Function

        Public Overrides Function List(Optional parentId As Integer = 0) As ActionResult
            ' The schedule repository is not built in OnActionExecuting, so it is created here on
            ' first use with argument 0; ValidatePayments still receives the real parentId.
            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
            End If
            Dim allowChange As Boolean = ScheduleRepository.ValidatePayments(parentId)
            ViewData("AllowChange") = allowChange
            Dim msg As String
            If Not allowChange Then
                msg = "Payments for this schedule have been submitted.  You cannot make any further edits except for the reference # and schedule stop date fields."
                DisplayNotice(msg)
            End If
            Return MyBase.List(parentId)
        End Function

        Public Overrides Function ListContent(Optional parentId As Integer = 0) As ActionResult
            ViewData("parentId") = parentId

            Dim feeList As List(Of ScheduleFixedFee)

            ' A failed load still renders the view, with an empty list, after the error has been
            ' recorded.
            Try
                feeList = ScheduleFixedFeeRepository.SortedList(parentId)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                feeList = New List(Of ScheduleFixedFee)
            Catch ex As Exception
                ProcessSystemError(ex)
                feeList = New List(Of ScheduleFixedFee)
            End Try

            If ScheduleRepository Is Nothing Then
                ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
            End If
            ' The payment check is repeated here so this action sets AllowChange and the notice on
            ' its own.
            Dim allowChange As Boolean = ScheduleRepository.ValidatePayments(parentId)
            ViewData("AllowChange") = allowChange
            Dim msg As String
            If Not allowChange Then
                msg = "Payments for this schedule have been submitted.  You cannot make any further edits except for the reference # and schedule stop date fields."
                DisplayNotice(msg)
            End If

            Return View(feeList)

        End Function

        Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
            ' Custom properties are loaded before their client-side validations are collected, and
            ' both sets reach the view in one combined list.
            ScheduleFixedFeeRepository.CustomPropertiesValidations.GetCustomProperties(Nothing, True)

            Dim clientSideValidations As New List(Of ValidationBase)
            clientSideValidations.AddRange(ScheduleFixedFeeRepository.ScheduleFixedFeeValidations.ClientSideValidations())
            clientSideValidations.AddRange(ScheduleFixedFeeRepository.CustomPropertiesValidations.ClientSideValidations())
            ViewData("ClientSideValidations") = clientSideValidations

            ViewData("parentId") = parentId
            Dim scheduleFixedFee As ScheduleFixedFee
            Try
                scheduleFixedFee = ScheduleFixedFeeRepository.[New](parentId)    '*** use the New() function to get a new blank record, not the db Create() function
            Catch ex As ModelValidationException
                ' On a validation failure the errors are recorded and New is retried with security
                ' validation cancelled, so the Add view still gets a blank record.
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                scheduleFixedFee = ScheduleFixedFeeRepository.[New](parentId)    '*** use the New() function to get a new blank record, not the db Create() function
            End Try
            Return View(scheduleFixedFee)
        End Function

    End Class
End Namespace
