' Manages the other-rate entries of one schedule through the shared EntityListController actions,
' using a repository scoped to the parent schedule id set up before each action. That setup also
' counts the schedule's entries in the 8501 queue, so views can show when the family is locked.
' List and ListContent ask the schedule repository whether payments still allow changes, and warn
' the user when they do not. Create stamps the entry date on the server before the base save.
' Delete is overridden to return plain text on success and to handle validation failures itself.
Option Explicit On

Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.CAREWeb.Helper

Namespace CAREWeb.Areas.CaseManagement.Controllers.ScheduleForm
    Public Class ScheduleOtherRateController
        Inherits EntityListController(Of CAREData.ScheduleOtherRate)

        Dim ScheduleOtherRateRepository As CAREData.ScheduleOtherRateRepository
        Dim ScheduleRepository As CAREData.ScheduleRepository
        Dim OtherRateDescriptionRepository As CAREData.OtherRateDescriptionRepository

#Region "ScheduleOtherRate"

        ''' <summary>
        ''' The parent id is resolved the same way for every action: from the route, or from the
        ''' query string when the route value is missing or 0. The scoped repository and validator
        ''' must be registered before the base call.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

            Dim parentId As Integer = filterContext.RouteData.Values.Item("parentId")

            If (parentId = Nothing) Then
                parentId = filterContext.HttpContext.Request.QueryString.Item("parentId")
            End If

            ScheduleOtherRateRepository = CAREDataRepository.ScheduleOtherRateRepository(parentId)

            SetPrimaryRepository(ScheduleOtherRateRepository)
            AddValidator(ScheduleOtherRateRepository.ScheduleOtherRateValidations)

            '8501
            Dim rowCount As Integer = (CAREDataRepository._8501QueueRepository).ListBySchedule(parentId).Count
            ' The flag is 1 when the queue holds at least one row for this schedule, and 0 when it
            ' holds none.
            ViewData.Item("HasFamilyLockedBy8501") = If(rowCount <= 0, 0, 1)

            CreateSuccessMessage = "The schedule rate record was successfully created."
            DeleteSuccessMessage = "The schedule rate record was successfully deleted."
            UpdateSuccessMessage = "The schedule rate record was successfully updated."
            MyBase.OnActionExecuting(filterContext)
        End Sub

        ''' <summary>
        ''' When ValidatePayments returns False, the view gets AllowChange False and a notice
        ''' explains which fields can still be edited.
        ''' </summary>
        Public Overrides Function List(Optional ByVal parentId As Integer = Nothing) As System.Web.Mvc.ActionResult
            If ScheduleRepository Is Nothing Then ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
            Dim allowChange = ScheduleRepository.ValidatePayments(parentId)

            ViewData.Item("AllowChange") = allowChange

            If allowChange = False Then
                DisplayNotice("Payments for this schedule have been submitted.  You cannot make any further edits except for the reference # and schedule stop date fields.")
            End If

            Return MyBase.List(parentId)
        End Function

        ''' <summary>
        ''' Applies the same payment check as List, for when only the list content is requested.
        ''' </summary>
        <HttpGet()>
        Public Overrides Function ListContent(Optional parentId As Integer = Nothing) As ActionResult
            If ScheduleRepository Is Nothing Then ScheduleRepository = CAREDataRepository.ScheduleRepository(0)
            Dim allowChange = ScheduleRepository.ValidatePayments(parentId)

            ViewData.Item("AllowChange") = allowChange

            If allowChange = False Then
                DisplayNotice("Payments for this schedule have been submitted.  You cannot make any further edits except for the reference # and schedule stop date fields.")
            End If
            Return MyBase.ListContent(parentId)
        End Function

        ''' <summary>
        ''' Only these properties are taken from the form. If binding fails, the same instance is
        ''' returned and the errors stay in ModelState.
        ''' </summary>
        Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As System.Web.Mvc.FormCollection) As Object
            Dim record = CType(entityRecord, CAREData.ScheduleOtherRate)

            PropertyList.Add("ScheduleID")
            PropertyList.Add("CareTimeID")
            PropertyList.Add("RateTypeID")
            PropertyList.Add("PaymentTypeID")
            PropertyList.Add("Description")
            PropertyList.Add("EntryDate")
            PropertyList.Add("Rate")
            If TryUpdateModel(Of CAREData.ScheduleOtherRate)(record, PropertyList.ToArray, form.ToValueProvider) Then
                Return record
            Else
                Return entityRecord
            End If
        End Function

        ''' <summary>
        ''' The posted EntryDate is replaced with the current server time before the base Create
        ''' binds the form, so any value sent by the client is ignored.
        ''' </summary>
        Public Overrides Function Create(ByVal form As System.Web.Mvc.FormCollection, Optional ByVal parentId As Integer = Nothing) As System.Web.Mvc.ActionResult
            form("EntryDate") = Now
            Return MyBase.Create(form, parentId)
        End Function

        ''' <summary>
        ''' On success this returns the delete message as plain content rather than a view. If the
        ''' record cannot be found because of a validation error, the Show view is rendered with a
        ''' blank record.
        ''' </summary>
        <HttpPost()>
        Public Overrides Function Delete(ByVal id As Integer, Optional ByVal parentId As Integer = Nothing) As System.Web.Mvc.ActionResult
            SetClientSideValidations()

            ViewData.Item("parentId") = parentId

            Dim entityRecord As CAREData.ScheduleOtherRate

            Try
                entityRecord = ScheduleOtherRateRepository.Find(id)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                Return View("Show", RepositoryInterface.New())
            End Try

            Try
                ScheduleOtherRateRepository.Delete(entityRecord, False)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                If InlineStyleListing = False Then
                    DisplayNotice(ex.Message)
                    Return RedirectToAction("ListContent", New With {.parentId = parentId})
                Else
                    Return View("Show", entityRecord)
                End If
            End Try
            Return Content(DeleteSuccessMessage)
        End Function

        ''' <summary>
        ''' The description repository is created on first use. The view receives the results of
        ''' SearchResult(0), the only search run here.
        ''' </summary>
        Function DescriptionList() As ActionResult
            If OtherRateDescriptionRepository Is Nothing Then OtherRateDescriptionRepository = CAREDataRepository.OtherRateDescriptionRepository

            Dim searchOtherRateDescription As New List(Of CAREData.OtherRateDescription)
            searchOtherRateDescription.AddRange(OtherRateDescriptionRepository.SearchResult(0))
            Return View("SearchDescription", searchOtherRateDescription)
        End Function
#End Region

    End Class

End Namespace
