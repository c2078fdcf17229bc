' Runs the family fee queue screen. OnActionExecuting first calls the base handler, then builds a
' per-request data repository, makes the family fee queue repository primary, fills the criteria
' validator and exposes its client-side rules in ViewData. Index seeds the criteria form with
' default dates, while ShowDetail, List, ListContent and UpdateTotals query queue items with the
' same eight filters. Clear and Submit send those filters to the repository and answer with JSON.
' Add, Create, Edit, Update and Delete handle single queue items, and every action relies on the
' two repository fields set before it runs.
Imports System.Web.Mvc
Imports CAREWeb.Common.Extensions
Imports CAREData.ModelValidation
Imports CAREData
Imports System.Xml.Serialization
Imports CAREWeb.Common.Providers
Imports System.Web

Namespace CAREWeb.Areas.FamilyFee.Controllers
    Public Class FamilyFeeQueueController
        Inherits SecureController

        ''' <summary>
        ''' Both repository fields are assigned in OnActionExecuting for each request, and the
        ''' actions use them directly.
        ''' </summary>
        Private _CAREDataRepository As CAREData.CAREDataRepository
        Private _FamilyFeeQueueRepository As CAREData.FamilyFeeQueueRepository
        ''' <summary>
        ''' Holds a list of validations for the queue criteria form and runs them against whatever
        ''' object it is given; the rules themselves are added by the controller.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits CAREData.ModelValidation.ValidatorBase
            Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object)

            Public FormData As Object

            Public Sub New()
                Validations = New List(Of CAREData.ModelValidation.ValidationBase)
            End Sub

            ''' <summary>
            ''' Every validation runs even after one fails, so no rule is skipped; IsValid is only
            ''' ever set to False here, so its starting value comes from ValidatorBase.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData
                For Each validation In Validations
                    If validation.Validate(Me.FormData) = False Then
                        IsValid = False
                    End If
                Next
                Return IsValid
            End Function

        End Class

        ''' <summary>
        ''' A new validator is created with each controller instance, and its rule list is filled in
        ''' OnActionExecuting.
        ''' </summary>
        Public Validator As CriteriaValidator = New CriteriaValidator()

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            _CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            _FamilyFeeQueueRepository = _CAREDataRepository.FamilyFeeQueueRepository()
            SetPrimaryRepository(_FamilyFeeQueueRepository)

            ' InvoiceDate, StartDate and StopDate each get a presence rule and a date rule, and
            ' ValidateDateRange also requires StopDate on or after StartDate; the IDs are checked
            ' as integers and DivisionID as a non-empty list choice.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("InvoiceDate", "You must enter an invoice date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("InvoiceDate", "A valid date is required for the invoice date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid date is required for the start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid date is required for the stop date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))

            ' The same rule list is handed to the view as client-side validations.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
            ViewData("UserAgent") = Request.Headers("User-Agent")

        End Sub

        Function Index() As ActionResult

            Dim CurrentDate As DateTime = DateTime.Now
            Dim CurrentMonth = New DateTime(CurrentDate.Year, CurrentDate.Month, 1)

            ' A stored option decides the default invoice date: value 1 gives the first of next
            ' month, and any other value gives DateTime.MinValue. Example: in March with option 1,
            ' InvoiceDate is 1 April, matching StartDate.
            Dim invoiceDateOption = _FamilyFeeQueueRepository.PopulateInvoiceDateOption()
            ' The closing date is formatted with the "d" short date pattern of the current
            ' culture.
            ViewData("AccountClosingDate") = _FamilyFeeQueueRepository.AccountingClosingDateOption().ToString("d")
            ViewData("InvoiceDate") = If(invoiceDateOption = 1, DateAdd(DateInterval.Month, 1, CurrentMonth), DateTime.MinValue)
            ViewData("StartDate") = DateAdd(DateInterval.Month, 1, CurrentMonth)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 2, CurrentMonth))
            ' Rights for the history form reach the view under "FFHistoryRights".
            ViewData("FFHistoryRights") = _CAREDataRepository.SecurityRepository.FindObjectRights("FamilyFeeHistoryForm")

            Return View()
        End Function

        <System.Web.Mvc.HttpPost>
        Function Clear(ByVal familyID As Integer?,
                ByVal childID As Integer?,
                ByVal divisionID As Integer?,
                ByVal programID As Integer?,
                ByVal specialistID As Integer?,
                ByVal providerID As Integer?,
                ByVal startDate As DateTime?,
                ByVal stopDate As DateTime?,
                ByVal invoiceDate As DateTime?) As System.Web.Mvc.JsonResult
            ' programID and specialistID go through ReplaceValue with 0 and Nothing, and the other
            ' filters pass as received. The repository's return value becomes result, and any
            ' exception turns into result -1 with the exception message.
            Try
                Return Json(New With {.result = _FamilyFeeQueueRepository.Clear(familyID, childID, divisionID, ReplaceValue(programID, 0, Nothing), ReplaceValue(specialistID, 0, Nothing), providerID, startDate, stopDate, invoiceDate)})
            Catch ex As ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function

        <System.Web.Mvc.HttpPost>
        Function Submit(ByVal familyID As Integer?,
                ByVal childID As Integer?,
                ByVal divisionID As Integer?,
                ByVal programID As Integer?,
                ByVal specialistID As Integer?,
                ByVal providerID As Integer?,
                ByVal startDate As DateTime?,
                ByVal stopDate As DateTime?,
                ByVal invoiceDate As DateTime) As System.Web.Mvc.JsonResult
            ' Same filter handling and error shape as Clear, but invoiceDate is a non-nullable
            ' Date here, so model binding needs a value for it.
            Try
                Return Json(New With {.result = _FamilyFeeQueueRepository.Submit(familyID, childID, divisionID, ReplaceValue(programID, 0, Nothing), ReplaceValue(specialistID, 0, Nothing), providerID, startDate, stopDate, invoiceDate)})
            Catch ex As ModelValidationException
                Return Json(New With {.result = -1, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = -1, .message = ex.Message})
            End Try
        End Function

        <System.Web.Mvc.HttpGet>
        Function PopulateFamilyName(ByVal familyID As Integer?) As ContentResult
            ' Returns the repository's family name as plain text content rather than a view.
            Return Content(_FamilyFeeQueueRepository.FamilyName(familyID))
        End Function

        <System.Web.Mvc.HttpGet>
        Function ShowDetail(ByVal familyID As Integer?,
         ByVal childID As Integer?,
                ByVal divisionID As Integer?,
                ByVal programID As Integer?,
                ByVal specialistID As Integer?,
                ByVal providerID As Integer?,
                ByVal startDate As DateTime?,
                ByVal stopDate As DateTime?) As ActionResult
            Dim summary = _FamilyFeeQueueRepository.FamilyList(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate)
            ' Each Total is run through DefaultIfEmpty with 0 as the fallback before being added.
            ' Example: totals 10.50, an empty one and 4.25 sum to 14.75.
            Dim grandTotal As Decimal = 0.0

            For Each detail In summary
                grandTotal += DefaultIfEmpty(detail.Total, 0)
            Next

            ViewData("GrandTotal") = grandTotal
            ViewData("ChildID") = childID

            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            Return View("FamilySummary", summary)
        End Function


        <System.Web.Mvc.HttpGet>
        Function List(ByVal familyID As Integer,
            ByVal childID As Integer?,
                ByVal divisionID As Integer?,
                ByVal programID As Integer?,
                ByVal specialistID As Integer?,
                ByVal providerID As Integer?,
                ByVal startDate As DateTime?,
                ByVal stopDate As DateTime?) As ActionResult
            ' familyID is required here, while ListContent accepts it as nullable; both pass the
            ' same eight filters to the repository's List call.
            ViewData("FamilyID") = familyID
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate

            Dim familyFeeQueueItem As List(Of CAREData.FamilyFeeQueueItem) = _FamilyFeeQueueRepository.List(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate)
            ' Rendered as a partial view, whereas ListContent returns a full view of the same
            ' list.
            Return PartialView(familyFeeQueueItem)
        End Function

        <System.Web.Mvc.HttpGet>
        Function ListContent(ByVal familyID As Integer?,
          ByVal childID As Integer?,
                ByVal divisionID As Integer?,
                ByVal programID As Integer?,
                ByVal specialistID As Integer?,
                ByVal providerID As Integer?,
                ByVal startDate As DateTime?,
                ByVal stopDate As DateTime?) As ActionResult

            Dim familyFeeQueueItem As List(Of CAREData.FamilyFeeQueueItem) = _FamilyFeeQueueRepository.List(familyID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate)
            Return View(familyFeeQueueItem)
        End Function

        <System.Web.Mvc.HttpGet>
        Function Add(ByVal familyID As Integer) As System.Web.Mvc.ActionResult

            ' New(familyID) gives an item tied to the family that is not saved here; the Programs,
            ' CareTimes and RateTypes lookups below are handed to the view for its selections.
            Dim familyFeeQueueItem As CAREData.FamilyFeeQueueItem = _FamilyFeeQueueRepository.[New](familyID)

            ViewData("FamilyID") = familyID
            ViewData("Programs") = _CAREDataRepository.Programs()
            ViewData("CareTimes") = _CAREDataRepository.CareTimes()
            ViewData("RateTypes") = _CAREDataRepository.RateTypes()

            Return View(familyFeeQueueItem)

        End Function

        ''' <summary>
        ''' Creates a new FamilyFeeQueueItem record
        ''' </summary>
        <System.Web.Mvc.HttpPost>
        Function Create(ByVal familyID As Integer, ByVal form As FormCollection) As ActionResult

            ' A fresh item is built for the family and then filled from the posted form.
            Dim familyFeeQueueItem As CAREData.FamilyFeeQueueItem = _FamilyFeeQueueRepository.[New](familyID)

            ' Perform validations
            If TryUpdateModel(familyFeeQueueItem, form.ToValueProvider()) Then

                ' If Create throws, familyFeeQueueItem still holds the unsaved, form-bound item,
                ' which the Show view then displays along with the error.
                Try
                    ' If passed, save
                    familyFeeQueueItem = _FamilyFeeQueueRepository.Create(familyFeeQueueItem)
                Catch ex As Exception
                    ' Errors go under the "message" key of ModelState, the same key used when
                    ' binding fails.
                    ModelState.AddModelError("message", "There was an error adding the family fee.  " & ex.Message)

                End Try

            Else
                ' Otherwise return the errors
                ModelState.AddModelError("message", "There was an error adding the family fee.  Please review the errors below.")
            End If

            ViewData("FamilyID") = familyID

            ' Show is rendered on success and on failure alike; only ModelState tells them apart.
            Return View("Show", familyFeeQueueItem)

        End Function

        <System.Web.Mvc.HttpPost>
        Function Delete(ByVal familyFeeQueueItemID As Integer) As System.Web.Mvc.JsonResult
            Try
                ' Find and Delete both sit inside the Try, so a failed lookup or delete comes back
                ' as result False with the exception message.
                Dim ffqi = _FamilyFeeQueueRepository.Find(familyFeeQueueItemID)
                Dim success As Boolean = _FamilyFeeQueueRepository.Delete(ffqi)

                Return Json(New With {.result = success, .message = "The family fee was deleted."})

            Catch ex As ModelValidationException
                Return Json(New With {.result = False, .message = ex.Message})
            Catch ex As Exception
                Return Json(New With {.result = False, .message = ex.Message})
            End Try
        End Function

        <System.Web.Mvc.HttpGet>
        Function Edit(ByVal familyFeeQueueItemID As Integer) As ActionResult

            ' Loads the item and the same three lookups as Add, so the edit form offers the same
            ' choices.
            Dim familyFeeQueueItem As CAREData.FamilyFeeQueueItem = _FamilyFeeQueueRepository.Find(familyFeeQueueItemID)

            ViewData("Programs") = _CAREDataRepository.Programs()
            ViewData("CareTimes") = _CAREDataRepository.CareTimes()
            ViewData("RateTypes") = _CAREDataRepository.RateTypes()

            Return View(familyFeeQueueItem)

        End Function

        <System.Web.Mvc.HttpPost>
        Function Update(ByVal familyFeeQueueItemID As Integer, ByVal form As FormCollection) As ActionResult

            ' The stored item is loaded first, and the posted values are bound onto it.
            Dim familyFeeQueueItem As CAREData.FamilyFeeQueueItem = _FamilyFeeQueueRepository.Find(familyFeeQueueItemID)

            ' Perform validations
            If TryUpdateModel(familyFeeQueueItem, form.ToValueProvider()) Then

                ' If Update throws, the item still carries the posted values and is shown again
                ' with the error.
                Try
                    ' If passed, save
                    familyFeeQueueItem = _FamilyFeeQueueRepository.Update(familyFeeQueueItem)

                Catch ex As Exception
                    ModelState.AddModelError("message", "There was an error updating the family fee.  " & ex.Message)

                End Try

            Else
                ' Otherwise return the errors
                ModelState.AddModelError("message", "There was an error updating the family fee.  Please review the errors below.")
            End If

            Return View("Show", familyFeeQueueItem)

        End Function

        ''' <summary>
        ''' Carries no verb attribute, and its JSON is allowed over GET. The family filter is named
        ''' famID here, so callers must send that key rather than familyID.
        ''' </summary>
        Function UpdateTotals(ByVal famID As Integer?,
            ByVal childID As Integer?,
                ByVal divisionID As Integer?,
                ByVal programID As Integer?,
                ByVal specialistID As Integer?,
                ByVal providerID As Integer?,
                ByVal startDate As DateTime?,
                ByVal stopDate As DateTime?) As JsonResult

            Dim familyFeeQueueItem As List(Of CAREData.FamilyFeeQueueItem) = _FamilyFeeQueueRepository.List(famID, childID, divisionID, programID, specialistID, providerID, startDate, stopDate)

            ' total starts at the Decimal default of 0. Example: items with totals 25.00 and 30.00
            ' give FeeTotal 55.00.
            Dim total As Decimal
            For Each ffqi In familyFeeQueueItem
                total += ffqi.Total
            Next

            Return Json(New With {.FeeTotal = total}, JsonRequestBehavior.AllowGet)

        End Function
    End Class
End Namespace
