' Manages a child's absence records through add, create, edit, update, show, list and delete
' actions, plus two JSON actions for absence counts and date checks. OnActionExecuting runs before
' every action and builds the absence repository for the request, and every action reads or writes
' through that repository. The form actions fill ViewData with merged client-side validations,
' hidden fields and the child ID before rendering. The POST actions bind only the type and the two
' dates from the form, then render Show on success or the form again on failure. A
' ModelValidationException is handed to ProcessValidationErrors, and most other exceptions go to
' ProcessSystemError.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.CaseManagement.Controllers

    Public Class ChildAbsenceController
        Inherits SecureController

        ''' <summary>
        ''' Rebuilt in OnActionExecuting for each request from the shared context and the signed-in
        ''' user's name.
        ''' </summary>
        Private CAREDataRepository As CAREDataRepository
        Private ChildRepository As ChildRepository
        ''' <summary>
        ''' Scoped to the parent ID that OnActionExecuting resolves, so it is set before any action
        ''' reads it.
        ''' </summary>
        Private ChildAbsenceRepository As ChildAbsenceRepository

        ''' <summary>
        ''' Base handling runs first, and then the repository chain is built, so the actions below
        ''' can rely on both fields being set.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            Me.CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            Dim ParentID As Integer
            ' The parent ID is taken from the first non-zero source in this order: route parentId,
            ' query parentId, route childID, query childID. A missing value is Nothing, and CInt
            ' turns it into 0, so the search moves on to the next source. For example,
            ' "?childID=42" with no parentId gives 0, 0, 0 and then 42.
            ParentID = CInt(filterContext.RouteData.Values("parentId"))
            If ParentID = 0 Then ParentID = CInt(filterContext.HttpContext.Request.QueryString.Item("parentId"))
            If ParentID = 0 Then ParentID = CInt(filterContext.RouteData.Values("childID"))
            If ParentID = 0 Then ParentID = CInt(filterContext.HttpContext.Request.QueryString.Item("childID"))
            Me.ChildAbsenceRepository = CAREDataRepository.ChildAbsenceRepository(ParentID)
            ' Registers the absence repository as the base controller's primary repository.
            SetPrimaryRepository(Me.ChildAbsenceRepository)
        End Sub

        <System.Web.Mvc.HttpGet()>
        Function Add(ByVal childID As Integer) As System.Web.Mvc.ActionResult
            Dim CAV As ModelValidation.CustomPropertiesValidator = Me.ChildAbsenceRepository.CustomPropertiesValidations.GetCustomProperties("ChildForm", False)

            ' Absence-specific rules are added first and custom-property rules after them. The
            ' view reads the merged list from "ClientSideValidations".
            Dim clientSideValidations As New List(Of ModelValidation.ValidationBase)
            clientSideValidations.AddRange(Me.ChildAbsenceRepository.ChildAbsenceValidations.ClientSideValidations)
            clientSideValidations.AddRange(Me.ChildAbsenceRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations") = clientSideValidations
            ViewData("HiddenFields") = Me.ChildAbsenceRepository.CustomPropertiesValidations.HiddenFields()

            ViewData("ChildID") = childID

            Dim childAbsence As CAREData.ChildAbsence

            ' A validation failure still renders the form, using an empty absence. Any other
            ' failure sends the user back to this child's List instead.
            Try
                childAbsence = ChildAbsenceRepository.[New]
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ChildAbsenceRepository)
                childAbsence = New CAREData.ChildAbsence
            Catch ex As Exception
                ProcessSystemError(ex)
                Return RedirectToAction("List", New With {.childID = childID})
            End Try

            Return View(childAbsence)

        End Function

        <System.Web.Mvc.HttpPost()>
        Function Create(ByVal childID As Integer, form As FormCollection) As System.Web.Mvc.ActionResult
            ' From here to the binding step, the code prepares ViewData the same way Add does, so
            ' a re-rendered "Add" view has what it needs.
            Dim CAV As ModelValidation.CustomPropertiesValidator = Me.ChildAbsenceRepository.CustomPropertiesValidations.GetCustomProperties("ChildForm", False)

            Dim clientSideValidations As New List(Of ModelValidation.ValidationBase)
            clientSideValidations.AddRange(Me.ChildAbsenceRepository.ChildAbsenceValidations.ClientSideValidations)
            clientSideValidations.AddRange(Me.ChildAbsenceRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations") = clientSideValidations
            ViewData("HiddenFields") = Me.ChildAbsenceRepository.CustomPropertiesValidations.HiddenFields()

            ViewData("ChildID") = childID

            Dim childAbsence As CAREData.ChildAbsence

            ' Unlike Add, a system error does not redirect here. A blank absence is used, so the
            ' posted values can still be bound and saved.
            Try
                childAbsence = ChildAbsenceRepository.[New]
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ChildAbsenceRepository)
                childAbsence = New CAREData.ChildAbsence
            Catch ex As Exception
                ProcessSystemError(ex)
                childAbsence = New CAREData.ChildAbsence
            End Try

            ' Only AbsenceTypeID, StartDate and StopDate are bound from the form, so posted values
            ' for any other property are ignored.
            Dim success As Boolean = TryUpdateModel(childAbsence, {"AbsenceTypeID", "StartDate", "StopDate"}, form.ToValueProvider)

            ' ChildID comes from the route or query parameter after binding, so the form cannot
            ' assign the absence to another child.
            childAbsence.ChildID = childID

            If success Then
                Try
                    ' The entity returned by Create replaces the local one, so Show displays the
                    ' saved record.
                    childAbsence = ChildAbsenceRepository.Create(childAbsence)
                    ViewData("ErrorSummary") = "The absence was successfully added."
                    Return View("Show", childAbsence)
                Catch ex As CAREData.ModelValidation.ModelValidationException
                    ProcessValidationErrors(ex, ChildAbsenceRepository)
                    Return View("Add", childAbsence)
                Catch ex As Exception
                    ' Here a non-validation exception is shown through ErrorSummary instead of
                    ' going through ProcessSystemError.
                    ViewData("ErrorSummary") = ex.Message
                    Return View("Add", childAbsence)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error adding the absence.  Please review the errors below.")
                ' When binding fails, the form is re-rendered with a new empty absence rather than
                ' the partly bound one.
                Return View("Add", New CAREData.ChildAbsence)
            End If

        End Function

        <System.Web.Mvc.HttpPost()>
        Public Function Delete(ByVal childID As Integer, ByVal childAbsenceID As Integer) As System.Web.Mvc.ActionResult

            ' The record is loaded first so that Delete receives the stored entity. A validation
            ' error at either step renders Show. Other exceptions are not caught here.
            Dim childAbsence As ChildAbsence

            Try
                childAbsence = Me.ChildAbsenceRepository.Find(childAbsenceID)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.ChildAbsenceRepository)
                Return View("Show", New ChildAbsence)
            End Try

            Try
                Me.ChildAbsenceRepository.Delete(childAbsence)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.ChildAbsenceRepository)
                Return View("Show", childAbsence)
            End Try

            ' On success the response is plain text, not a view.
            Return Content("The child absence was successfully deleted.")

        End Function

        <System.Web.Mvc.HttpGet()>
        Function Edit(ByVal childID As Integer, ByVal childAbsenceID As Integer) As ActionResult
            Dim CAV As ModelValidation.CustomPropertiesValidator = Me.ChildAbsenceRepository.CustomPropertiesValidations.GetCustomProperties("ChildForm", False)

            Dim clientSideValidations As New List(Of ModelValidation.ValidationBase)
            clientSideValidations.AddRange(Me.ChildAbsenceRepository.ChildAbsenceValidations.ClientSideValidations)
            clientSideValidations.AddRange(Me.ChildAbsenceRepository.CustomPropertiesValidations.ClientSideValidations)
            ViewData("ClientSideValidations") = clientSideValidations
            ViewData("HiddenFields") = Me.ChildAbsenceRepository.CustomPropertiesValidations.HiddenFields()

            ViewData("ChildID") = childID

            Dim childAbsence As ChildAbsence

            Try
                ' A failed lookup of either kind still renders the edit form, using an empty
                ' absence.
                childAbsence = Me.ChildAbsenceRepository.Find(childAbsenceID)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, Me.ChildAbsenceRepository)
                childAbsence = New ChildAbsence
            Catch ex As Exception
                ProcessSystemError(ex)
                childAbsence = New ChildAbsence
            End Try

            Return View(childAbsence)
        End Function

        <System.Web.Mvc.HttpGet()>
        Function List(ByVal childID As Integer, Optional ByVal [StartDate] As Date = Nothing, Optional ByVal [StopDate] As Date = Nothing) As ActionResult
            ViewData("ChildID") = childID
            ViewData("StartDate") = [StartDate]
            ViewData("StopDate") = [StopDate]
            ' Each count is asked for by child ID and a type key. UpdateAbsCounts uses the same
            ' four keys, so a change here must be matched there.
            ViewData("Excused") = ChildAbsenceRepository.CountAbsences(childID, "Excused")
            ViewData("Unexcused") = ChildAbsenceRepository.CountAbsences(childID, "Unexcused")
            ViewData("Interest") = ChildAbsenceRepository.CountAbsences(childID, "BestInterest")
            ViewData("Paid") = ChildAbsenceRepository.CountAbsences(childID, "UnexcusedPaid")
            ' Only exceptions from the repository list call are handled, and the view is rendered
            ' without a model.
            Try
                ChildAbsenceRepository.List(childID)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ChildAbsenceRepository)
                Dim temp = New List(Of ChildAbsence)
            Catch ex As Exception
                ProcessSystemError(ex)
                Dim temp = New List(Of ChildAbsence)
            End Try
            Return View()
        End Function

        <System.Web.Mvc.HttpGetAttribute()>
        Function ListContent(ByVal ChildID As Integer, ByVal StartDate As System.Nullable(Of Date), ByVal Stopdate As System.Nullable(Of Date)) As System.Web.Mvc.ActionResult
            ViewData("ChildID") = ChildID
            Dim ChildAbsences As List(Of CAREData.ChildAbsence)

            Try
                ' The nullable dates are passed to the repository unchanged. Any failure yields an
                ' empty list so the view can still render.
                ChildAbsences = ChildAbsenceRepository.List(ChildID, StartDate, Stopdate)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ChildAbsenceRepository)
                ChildAbsences = New List(Of CAREData.ChildAbsence)
            Catch ex As Exception
                ProcessSystemError(ex)
                ChildAbsences = New List(Of CAREData.ChildAbsence)
            End Try

            Return View(ChildAbsences)

        End Function

        <System.Web.Mvc.HttpGet()>
        Function Show(ByVal childID As Integer, ByVal childAbsenceID As Integer) As ActionResult

            ViewData("ChildID") = childID
            Dim childAbsence As CAREData.ChildAbsence

            Try
                ' This uses the same fallback as Edit: on a lookup error the view gets an empty
                ' absence.
                childAbsence = ChildAbsenceRepository.Find(childAbsenceID)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ChildAbsenceRepository)
                childAbsence = New CAREData.ChildAbsence
            Catch ex As Exception
                ProcessSystemError(ex)
                childAbsence = New CAREData.ChildAbsence
            End Try

            Return View(childAbsence)
        End Function

        <System.Web.Mvc.HttpPost()>
        Function Update(ByVal childID As Integer, ByVal childAbsenceID As Integer, form As FormCollection) As System.Web.Mvc.ActionResult
            ViewData("ChildID") = childID
            Dim childAbsence As ChildAbsence

            Try
                ' The stored record is loaded before binding, so only the three bound fields
                ' change and all other values are kept. If the lookup fails, Edit is rendered with
                ' an empty absence.
                childAbsence = ChildAbsenceRepository.Find(childAbsenceID)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, ChildAbsenceRepository)
                Return View("Edit", New CAREData.ChildAbsence)
            Catch ex As Exception
                ProcessSystemError(ex)
                Return View("Edit", New CAREData.ChildAbsence)
            End Try

            Dim success As Boolean = TryUpdateModel(childAbsence, {"AbsenceTypeID", "StartDate", "StopDate"}, form.ToValueProvider)

            If success Then
                Try
                    childAbsence = ChildAbsenceRepository.Update(childAbsence)
                    ViewData("ErrorSummary") = "The absence was successfully updated."
                    Return View("Show", childAbsence)
                Catch ex As CAREData.ModelValidation.ModelValidationException
                    ' The validation message goes into ErrorSummary and is also passed to
                    ' ProcessValidationErrors.
                    ViewData("ErrorSummary") = ex.Message
                    ProcessValidationErrors(ex, ChildAbsenceRepository)
                    Return View("Edit", childAbsence)
                Catch ex As Exception
                    ProcessSystemError(ex)
                    Return View("Edit", childAbsence)
                End Try
            Else
                ModelState.AddModelError("message", "There was an error updating the absence.  Please review the errors below.")
                ' When binding fails, Edit is re-rendered with the loaded record, including any
                ' fields that were bound before the failure.
                Return View("Edit", childAbsence)
            End If
        End Function

        ''' <summary>
        ''' Returns the same four counts that List puts in ViewData, using the keys Excused,
        ''' Unexcused, Interest and Paid. Interest and Paid come from the BestInterest and
        ''' UnexcusedPaid type keys. DenyGet means MVC refuses to return this JSON to a GET request.
        ''' </summary>
        Public Function UpdateAbsCounts(ByVal childID As Integer) As JsonResult
            Dim Excused = ChildAbsenceRepository.CountAbsences(childID, "Excused")
            Dim Unexcused = ChildAbsenceRepository.CountAbsences(childID, "Unexcused")
            Dim Interest = ChildAbsenceRepository.CountAbsences(childID, "BestInterest")
            Dim Paid = ChildAbsenceRepository.CountAbsences(childID, "UnexcusedPaid")
            Return Json(New With {.Excused = Excused, .Unexcused = Unexcused, .Interest = Interest, .Paid = Paid}, JsonRequestBehavior.DenyGet)
        End Function

        ''' <summary>
        ''' Runs the best-interest and unexcused checks for the proposed type and date range,
        ''' passing the absence ID through. It returns their string results together with the three
        ''' system option values from the repository, so the caller gets each check's result and the
        ''' related option values in one response. Like UpdateAbsCounts, it is denied to GET
        ''' requests.
        ''' </summary>
        Public Function ValidateAbsence(ByVal ID As Integer, ByVal ChildID As Integer, ByVal AbsenceTypeID As Integer, ByVal StartDate As System.Nullable(Of Date), ByVal StopDate As System.Nullable(Of Date)) As JsonResult
            Dim tvBestInterestIns As String = ChildAbsenceRepository.ValidateBestInterest(ID, ChildID, AbsenceTypeID, StartDate, StopDate)
            Dim tvUnexcusedIns As String = ChildAbsenceRepository.ValidateUnexcused(ID, ChildID, AbsenceTypeID, StartDate, StopDate)
            Dim MaxBestIntSysOpt = ChildAbsenceRepository.MaxBestInterestSysOpt
            Dim MaxUnexcusedDaysSysOpt = ChildAbsenceRepository.MaxUnexcusedDaysSysOpt
            Dim LimitBestIntSysOpt = ChildAbsenceRepository.LimitBestInterestOption
            Return Json(New With {.IsValidBestInterest = tvBestInterestIns, .IsValidUnexcusedDays = tvUnexcusedIns, .maxBestInterestOpt = MaxBestIntSysOpt, .maxUnexcusedDaysOpt = MaxUnexcusedDaysSysOpt, .limitBIOpt = LimitBestIntSysOpt}, JsonRequestBehavior.DenyGet)
        End Function


    End Class

End Namespace
