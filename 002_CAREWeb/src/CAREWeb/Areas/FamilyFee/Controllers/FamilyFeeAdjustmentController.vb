' Serves the family fee adjustment screens. Before every action it builds the repositories and the
' criteria validation rules. Index opens the criteria page with default dates. The Calculate,
' Clear and Post actions run a repository operation over a set of filter values and return a JSON
' flag. List and ShowDetail render result grids with a grand total, and the Add, Create, Edit and
' Update actions build single adjustment items and bind form values onto them. Every action
' depends on OnActionExecuting having set the repository fields first.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.FamilyFee.Controllers
    Public Class FamilyFeeAdjustmentController
        Inherits SecureController

#Region "Properties"

        ''' <summary>
        ''' Assigned in OnActionExecuting for each request. Also supplies the Programs, CareTimes
        ''' and RateTypes lookups used by Edit.
        ''' </summary>
        Private _CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' Built on the entity context of _CAREDataRepository, so both repositories share one set
        ''' of entities within a request.
        ''' </summary>
        Private _FamilyFeeAdjustmentRepository As FamilyFeeAdjustmentRepository
        ''' <summary>
        ''' Public instance that starts with an empty rule list. OnActionExecuting appends the
        ''' criteria rules to it, and its client-side form is handed to the view.
        ''' </summary>
        Public Validator As New CriteriaValidator

#End Region

#Region "Overrides"

        ''' <summary>
        ''' Runs before each action. It creates the repositories, registers the rules and fills
        ''' ViewData that every view of this controller may read.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ' Both repositories receive the signed-in user's name along with the data context.
            _CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ' Passing _CAREDataRepository.Entities rather than a new context keeps both
            ' repositories working on the same entities.
            _FamilyFeeAdjustmentRepository = New FamilyFeeAdjustmentRepository(_CAREDataRepository.Entities, User.Identity.Name)

            ' Registers the adjustment repository with the SecureController base class.
            SetPrimaryRepository(_FamilyFeeAdjustmentRepository)

            ' Rules are keyed by form field name and run in the order added. TransactionDate,
            ' StartDate and StopDate each get both a date-format rule and a not-empty rule.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("TransactionDate", "A valid date is required for the transaction date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("TransactionDate", "You must enter a transaction date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StartDate", "A valid date is required for the start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("StopDate", "A valid date is required for the stop date."))
            ' Compares the two fields, so a StopDate before StartDate fails. For example, a start
            ' of 03/10 with a stop of 03/09 fails, while equal dates pass.
            Validator.Validations.Add(New ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            ' Must come after all the Add calls, because ClientSideValidations is read from the
            ' rules present at this point.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations
            ViewData("UserAgent") = Request.Headers("User-Agent")
        End Sub

#End Region

#Region "Views"

        ''' <summary>
        ''' Opens the criteria page with the accounting closing date formatted by the "d" pattern,
        ''' which is the current culture's short date.
        ''' </summary>
        Function Index() As ActionResult
            Dim ClosingDate As String = _FamilyFeeAdjustmentRepository.AccountingClosingDateOption().ToString("d")
            ViewData("AccountClosingDate") = ClosingDate
            ' Defaults the criteria to the previous calendar month.
            ViewData("StartDate") = Global.CAREWeb.Utilities.FirstDayOfMonth(Date.Today).AddMonths(-1)
            ' The month is shifted before taking its last day, because AddMonths keeps the day
            ' number and clamps it. On 30 April, shifting the month end would give 30 March, while
            ' this order gives 31 March.
            ViewData("StopDate") = Global.CAREWeb.Utilities.LastDayOfMonth(Date.Today.AddMonths(-1))
            Return View()
        End Function

        <HttpGet>
        Function PopulateFamilyName(familyID As Integer?) As ContentResult
            ' Returns the repository's family name as plain text for the page to place beside the
            ' entered family ID.
            Return Content(_FamilyFeeAdjustmentRepository.FamilyName(familyID))
        End Function

        ''' <summary>
        ''' Takes the same filter set as Clear and Post. The optional IDs are passed through
        ''' DefaultIfEmpty with a fallback of 0, while the dates and variable go through unchanged.
        ''' </summary>
        Function Calculate(divisionID As Integer, familyID As Integer?, startDate As Date?, stopDate As Date?, childID As Integer?,
                           programID As Integer?, programGroupID As Integer?, specialistID As Integer?, providerID As Integer?, variable As Byte?) As JsonResult
            Dim IsCalculated As Boolean = _FamilyFeeAdjustmentRepository.Calculate(DefaultIfEmpty(divisionID, 0),
                                                                                   DefaultIfEmpty(familyID, 0),
                                                                                   startDate,
                                                                                   stopDate,
                                                                                   DefaultIfEmpty(childID, 0),
                                                                                   DefaultIfEmpty(programID, 0),
                                                                                   DefaultIfEmpty(programGroupID, 0),
                                                                                   DefaultIfEmpty(specialistID, 0),
                                                                                   DefaultIfEmpty(providerID, 0),
                                                                                   variable)
            ' Calculate passes on the procedure's return code, 0 (False) when it ran, so Not gives success.
            Return Json(New With {.result = Not IsCalculated})
        End Function

        Function [Clear](divisionID As Integer, familyID As Integer?, startDate As Date?, stopDate As Date?, childID As Integer?,
                         programID As Integer?, programGroupID As Integer?, specialistID As Integer?, providerID As Integer?, variable As Byte?) As JsonResult
            ' Unlike Calculate, the repository's Boolean is returned as is, with no inversion.
            Dim Successful As Boolean = _FamilyFeeAdjustmentRepository.Clear(DefaultIfEmpty(divisionID, 0),
                                                                             DefaultIfEmpty(familyID, 0),
                                                                             startDate,
                                                                             stopDate,
                                                                             DefaultIfEmpty(childID, 0),
                                                                             DefaultIfEmpty(programID, 0),
                                                                             DefaultIfEmpty(programGroupID, 0),
                                                                             DefaultIfEmpty(specialistID, 0),
                                                                             DefaultIfEmpty(providerID, 0),
                                                                             variable)
            Return Json(New With {.result = Successful})
        End Function

        ''' <summary>
        ''' Carries the same filters as Calculate plus transactionDate, which is the field covered
        ''' by the TransactionDate rules.
        ''' </summary>
        Function Post(divisionID As Integer, familyID As Integer?, startDate As Date?, stopDate As Date?, childID As Integer?,
                      programID As Integer?, programGroupID As Integer?, specialistID As Integer?, providerID As Integer?, variable As Byte?, transactionDate As Date?) As JsonResult
            Dim Successful As Boolean = _FamilyFeeAdjustmentRepository.Post(DefaultIfEmpty(divisionID, 0),
                                                                             DefaultIfEmpty(familyID, 0),
                                                                             startDate,
                                                                             stopDate,
                                                                             DefaultIfEmpty(childID, 0),
                                                                             DefaultIfEmpty(programID, 0),
                                                                             DefaultIfEmpty(programGroupID, 0),
                                                                             DefaultIfEmpty(specialistID, 0),
                                                                             DefaultIfEmpty(providerID, 0),
                                                                             variable,
                                                                             transactionDate)
            Return Json(New With {.result = Successful})
        End Function

        ''' <summary>
        ''' Renders the FamilySummary view rather than a view named after the action.
        ''' </summary>
        <HttpGet>
        Function ShowDetail(familyID As Integer?, childID As Integer?, divisionID As Integer?, programID As Integer?,
                            programGroupID As Integer?, specialistID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As ActionResult
            ' The IDs and dates go to FamilyList as received, without the DefaultIfEmpty fallback
            ' that List applies.
            Dim FamilyList As List(Of CAREData.FamilyFeeAdjustment_Families) = _FamilyFeeAdjustmentRepository.FamilyList(familyID,
                                                                                                                        childID,
                                                                                                                        divisionID,
                                                                                                                        programID,
                                                                                                                        programGroupID,
                                                                                                                        specialistID,
                                                                                                                        providerID,
                                                                                                                        startDate,
                                                                                                                        stopDate)

            ' CAREWeb-806 Grand total
            Dim GT As Decimal = 0

            ' Sums each row's Total, with a missing Total taken through the 0 fallback. For
            ' example, totals of 12.50, none and 7.50 give 20.00.
            For Each FP In FamilyList
                GT += DefaultIfEmpty(FP.Total, 0)
            Next

            ViewData("GrandTotal") = GT
            ' The filter values are echoed back so the view can repeat requests with the same
            ' criteria.
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("ProgramGroupID") = programGroupID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            Return View("FamilySummary", FamilyList)
        End Function

        ''' <summary>
        ''' Unlike Calculate, Clear and Post, this action also applies the 0 fallback to variable
        ''' before calling ReturnDetail.
        ''' </summary>
        <HttpGet>
        Function List(divisionID As Integer, familyID As Integer?, startDate As Date?, stopDate As Date?, childID As Integer?, programID As Integer?,
                      programGroupID As Integer?, specialistID As Integer?, providerID As Integer?, variable As Byte?) As ActionResult
            Dim FamilyFeeList As List(Of CAREData.FamilyFeeAdjustmentDetailItem) = _FamilyFeeAdjustmentRepository.ReturnDetail(divisionID,
                                                                                                                               DefaultIfEmpty(familyID, 0),
                                                                                                                               startDate,
                                                                                                                               stopDate,
                                                                                                                               DefaultIfEmpty(childID, 0),
                                                                                                                               DefaultIfEmpty(programID, 0),
                                                                                                                               DefaultIfEmpty(programGroupID, 0),
                                                                                                                               DefaultIfEmpty(specialistID, 0),
                                                                                                                               DefaultIfEmpty(providerID, 0),
                                                                                                                               DefaultIfEmpty(variable, 0))

            ' CAREWeb-803 Grand total
            Dim GT As Decimal = 0

            ' Adds up AdjustmentTotal in the same way ShowDetail adds up Total, and shows the sum
            ' as GrandTotal.
            For Each FP In FamilyFeeList
                GT += DefaultIfEmpty(FP.AdjustmentTotal, 0)
            Next

            ' Together with the echoed criteria, this gives the view what it needs to show the
            ' total and rebuild its filter values.
            ViewData("GrandTotal") = GT
            ViewData("ChildID") = childID
            ViewData("DivisionID") = divisionID
            ViewData("ProgramID") = programID
            ViewData("ProgramGroupID") = programGroupID
            ViewData("SpecialistID") = specialistID
            ViewData("ProviderID") = providerID
            ViewData("StartDate") = startDate
            ViewData("StopDate") = stopDate
            Return View(FamilyFeeList)
        End Function

#End Region

#Region "Adjustment"

        <HttpGet>
        Function Add(familyID As Integer) As ActionResult
            ' Builds a new item for the family through the repository's New method and shows it in
            ' the default view.
            Dim FamilyFee As FamilyFeeAdjustmentItem = _FamilyFeeAdjustmentRepository.[New](familyID)
            Return View(FamilyFee)
        End Function

        <HttpPost>
        Function Create(familyID As Integer, form As FormCollection) As ActionResult
            Dim FamilyFee As FamilyFeeAdjustmentItem = _FamilyFeeAdjustmentRepository.[New](familyID)
            ' TryUpdateModel binds whatever fields it can and records failures in ModelState. The
            ' added "message" error gives the view a general notice above the field errors.
            If (Not TryUpdateModel(FamilyFee, form.ToValueProvider)) Then
                ModelState.AddModelError("message", "There was an error adding the family fee.  Please review the errors below.")
            End If
            ViewData("FamilyID") = familyID
            ' The Show view is rendered whether binding succeeded or not, with FamilyID passed
            ' along for the view.
            Return View("Show", FamilyFee)
        End Function

        <HttpPost>
        Function Delete(familyFeeAdjustmentItemID As Integer) As ActionResult
            Dim FamilyFee As FamilyFeeAdjustmentItem = _FamilyFeeAdjustmentRepository.Find(familyFeeAdjustmentItemID)
            Return Content("The family fee was successfully deleted.")
        End Function

        <HttpGet>
        Function Edit(familyFeeAdjustmentItemID As Integer) As ActionResult
            ' Loads the existing item and supplies the lookup lists the edit form uses for its
            ' choices.
            Dim FamilyFee As FamilyFeeAdjustmentItem = _FamilyFeeAdjustmentRepository.Find(familyFeeAdjustmentItemID)
            ViewData("Programs") = _CAREDataRepository.Programs
            ViewData("CareTimes") = _CAREDataRepository.CareTimes
            ViewData("RateTypes") = _CAREDataRepository.RateTypes
            Return View(FamilyFee)
        End Function

        <HttpPost>
        Function Update(familyFeeAdjustmentItemID As Integer, form As FormCollection) As ActionResult
            Dim FamilyFee As FamilyFeeAdjustmentItem = _FamilyFeeAdjustmentRepository.Find(familyFeeAdjustmentItemID)
            If (Not TryUpdateModel(FamilyFee, form.ToValueProvider)) Then
                ModelState.AddModelError("message", "There was an error updating the family fee.  Please review the errors below.")
            End If

            Return View("Show", FamilyFee)
        End Function

#End Region

        ''' <summary>
        ''' Runs every registered rule over one form object. Each rule runs even after an earlier
        ''' one fails, so every failing rule is exercised in a single pass. The result is the
        ''' inherited IsValid flag, which this loop only ever sets to False.
        ''' </summary>
        Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)
            Sub New()
                ' Starts each validator with an empty list, so rules exist only once
                ' OnActionExecuting adds them.
                Validations = New List(Of ValidationBase)
            End Sub
            ''' <summary>
            ''' Untyped, so it holds whatever object was last passed to Validate.
            ''' </summary>
            Public FormData
            Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                ' The form object is stored on the validator before the loop, and each rule is
                ' then given this stored reference.
                Me.FormData = FormData
                For Each ValidationResult In Validations
                    If (Not ValidationResult.Validate(Me.FormData)) Then
                        IsValid = False
                    End If
                Next
                Return IsValid
            End Function
        End Class

    End Class
End Namespace
