' Serves the screens and AJAX calls for a family's income and fee history records.
' OnActionExecuting runs before each action and builds a repository scoped to the family ID from
' the route or query string, and every other method reads and writes through that repository. Add
' and Show fill ViewData with rights flags, system options and client-side validations before
' rendering. Create and Update bind the posted form through BindModel, save through
' RepositoryInterface, and usually redirect to Show, passing change flags, NOA template counts and
' unsaved sizes through TempData. The JSON actions recalculate fees, food program eligibility, fee
' effective dates and duplicate-date checks, and CheckIncomeExceedsMaxPercent stores a per-family
' Session flag that GenerateNOA reads in a later request.
Imports CAREData
Imports CAREData.ModelValidation
Imports System.Web.Mvc
Imports CAREWeb.Utilities

Namespace CAREWeb.Areas.CaseManagement.Controllers
  ''' <summary>
  ''' Handles FamilyIncomeFeeHistory entities through EntityListController. Every action here
  ''' depends on the repository set up in OnActionExecuting, so none of them works unless that hook
  ''' has run first.
  ''' </summary>
  Public Class FamilyIncomeFeeHistoryController
    Inherits EntityListController(Of CAREData.FamilyIncomeFeeHistory)

    ''' <summary>
    ''' Assigned on each request in OnActionExecuting and scoped to one family ID; the same instance
    ''' is also registered as the primary repository and as the validator source.
    ''' </summary>
    Private FamilyIncomeFeeHistoryRepository As CAREData.FamilyIncomeFeeHistoryRepository
    ''' <summary>
    ''' Holds the last exceeds-max-percent result only within this controller instance. The value
    ''' has to reach a later GenerateNOA request, so it is also kept in Session, and GenerateNOA
    ''' reloads it from there.
    ''' </summary>
    Private booIncomeExceeds As Boolean
    ''' <summary>
    ''' Only assigned at the start of Update, so it is Nothing in every other action.
    ''' </summary>
    Private Log As log4net.ILog


    ''' <summary>
    ''' Runs before each action. The family ID comes from the route value parentId, and a route
    ''' value of 0 or an absent one (CInt of Nothing gives 0) makes it fall back to the parentId
    ''' query string value.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
      CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
      Dim intFamilyID As Integer
      intFamilyID = CInt(filterContext.RouteData.Values("parentId"))
      If intFamilyID = 0 Then
        intFamilyID = CInt(filterContext.HttpContext.Request.QueryString("parentId"))
      End If
      ' The repository is obtained for the chosen family ID. SetPrimaryRepository and AddValidator
      ' below, and the direct calls in the actions, all use this same instance.
      FamilyIncomeFeeHistoryRepository = CAREDataRepository.FamilyIncomeFeeHistoryRepository(intFamilyID)
      SetPrimaryRepository(FamilyIncomeFeeHistoryRepository)
      CustomPropertyObjectName = "FamilyIncomeFeeHistoryForm"
      AddValidator(FamilyIncomeFeeHistoryRepository.FamilyIncomeFeeHistoryValidations)
      InlineStyleListing = False
      CreateSuccessMessage = "The family income/fee history record was successfully created."
      DeleteSuccessMessage = "The family income/fee history record was successfully deleted."
      UpdateSuccessMessage = "The family income/fee history record was successfully updated."
      ' The base handler runs last, after the repository, validators and messages are in place.
      MyBase.OnActionExecuting(filterContext)
    End Sub

    ''' <summary>
    ''' Normalises the posted form, then copies a fixed whitelist of fields onto the entity. Blank
    ''' income totals become 0 and a blank InitialStateMedian becomes 1 (true). For IncomeAssessment
    ''' 2 (Food Program Only) the fee effective date is dropped. Otherwise, when no
    ''' FamilyFeeScheduleDate was posted, the schedule date is looked up and set on the entity. Both
    ''' returns hand back the same object, because the CType cast does not copy it. A False from
    ''' TryUpdateModel only means model state holds errors.
    ''' </summary>
    Public Overrides Function BindModel(ByVal entityRecord As Object, ByVal form As FormCollection) As Object

      Dim FamilyIncomeFeeHistory As CAREData.FamilyIncomeFeeHistory = CType(entityRecord, CAREData.FamilyIncomeFeeHistory)

      '  Clear the Income value when set to blank. This change is to support file level validation vs field level validation.
      form.Item("incometotal") = If(form.Item("incometotal") = "", 0, form.Item("incometotal"))

      '  Clear the Income value when set to blank. This change is to support file level validation vs field level validation.
      form.Item("FoodProgramIncomeTotal") = If(form.Item("FoodProgramIncomeTotal") = "", 0, form.Item("FoodProgramIncomeTotal"))

      ' Set default values
      form.Item("InitialStateMedian") = If(form.Item("InitialStateMedian") = "", 1, CBool(form.Item("InitialStateMedian")))

      ' If the Income assessment is set to Food Program Only, don't save the family fee eddective date. bug # 382
      If CDbl(form.Item("IncomeAssessment")) = 2 Then
        ' Food Program Only records carry no family fee, so the posted fee effective date is
        ' removed before binding and is not copied onto the entity.
        form.Item("FamilyFeeEffectiveDate") = Nothing
      Else
        ' The schedule date is derived only when the form omitted the field entirely. An empty
        ' string posted for it counts as present and skips the lookup.
        If form.Item("FamilyFeeScheduleDate") Is Nothing Then
          ' FamilyFeeEffectiveDate must be a parseable date here, because CDate of a blank string
          ' throws.
          Dim intFamilyFeeScheduleID As Integer = FamilyIncomeFeeHistoryRepository.FamilyFeeScheduleDescription(form.Item("FamilyID"), CDate(form.Item("FamilyFeeEffectiveDate")))
          Dim lst As List(Of FamilyFeeEffectiveDate_Item)
          ' Takes the first effective date returned for the schedule. An empty result leaves
          ' FamilyFeeScheduleDate unchanged.
          lst = CAREDataRepository.Entities.FamilyFeeScheduleEffectiveDate(intFamilyFeeScheduleID).ToList
          If lst.Count > 0 Then
            ' Set late-bound on the entity rather than through the form, so the value is already
            ' in place before TryUpdateModel. In this branch the form has no FamilyFeeScheduleDate
            ' value, so binding leaves it untouched.
            entityRecord.FamilyFeeScheduleDate = lst(0).EffectiveDate
          End If
        End If
      End If

      ' Only the names added here are copied from the form, and anything else posted is ignored.
      ' ID is not in the list, which is why Create sets ID separately.
      With PropertyList
        .Add("FamilyID")
        .Add("IncomeAssessment")
        .Add("EffectiveDate")
        .Add("FamilyFeeEffectiveDate")
        .Add("FoodProgramCertDate")
        .Add("Size")
        .Add("FamilyFeeType")
        .Add("WaiveFee")
        .Add("FoodProgramSize")
        .Add("Report801Aand801BSize")
        .Add("WaiveFoodProgramEligibility")
        .Add("Rank")
        .Add("Percentile")
        .Add("FoodProgramIncomeTotal")
        .Add("IncomeTotal")
        .Add("InitialStateMedian")
        .Add("NewFamilyFeeSchedule")
        .Add("FamilyFeeScheduleDate")
      End With

      If TryUpdateModel(FamilyIncomeFeeHistory, PropertyList.ToArray, form.ToValueProvider) Then
        Return FamilyIncomeFeeHistory
      End If
      Return entityRecord
    End Function

    ''' <summary>
    ''' Prepares the blank add form. A missing rights object defaults each of its flags to True.
    ''' Zeroed FamilyFee and FoodProgramEligibility placeholders give the view values to render
    ''' before any calculation has run.
    ''' </summary>
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
      Dim familyFeeTypeRights As SecurityRight = FamilyIncomeFeeHistoryRepository.FamilyFeeTypeRights
      Dim familyFeeScheduleRights As SecurityRight = FamilyIncomeFeeHistoryRepository.FamilyFeeScheduleRights
      ViewData("FamilyFeeEffectiveDateDays") = FamilyIncomeFeeHistoryRepository.GetIncomeFeeEffectiveDateDays
      ViewData("Mode") = "AddIncome"
      ViewData("AllowAdd_FFT") = If(familyFeeTypeRights IsNot Nothing, familyFeeTypeRights.CanAdd, True)
      ViewData("AllowView_FFT") = If(familyFeeTypeRights IsNot Nothing, familyFeeTypeRights.CanView, True)
      ViewData("AllowView_FFSched") = If(familyFeeScheduleRights IsNot Nothing, familyFeeScheduleRights.CanView, True)
      ViewData("AllowEdit_FFSched") = If(familyFeeScheduleRights IsNot Nothing, familyFeeScheduleRights.CanEdit, True)
      ViewData("FamilyFees") = New CAREData.FamilyFee With {.FTFee = 0.0, .HourlyFee = 0.0, .IncomeTotal = 0.0, .Percentile = 0.0, .PTFee = 0.0, .Rank = 0}
      ViewData("FoodProgramEligibility") = New CAREData.FoodProgramEligibility With {.Eligibility = "", .IncomeTotal = 0.0}
      ViewData("parentId") = parentId
      ' Each system option is read through a new DatabaseUtilities on the entity connection. Show
      ' reads the same two options.
      ViewData("DefaultFamilyExceedRecertToBlank") = New DatabaseUtilities(CAREDataRepository.Entities.Connection).GetSystemOption("DefaultInitialAndRecertOptInIncomeToBlank")
      ViewData("NotifyFamilyExceedRecert") = New DatabaseUtilities(CAREDataRepository.Entities.Connection).GetSystemOption("FamilyIncomeExceedsMaxPercentNotificationRecert")
      '#214 Check for enabled validations in admin modules with save and not close
      Dim clientSideValidation As New List(Of CAREData.ModelValidation.ValidationBase)
      ' Loads the custom property validations so that their client-side rules can be merged into
      ' the page's list below.
      FamilyIncomeFeeHistoryRepository.CustomPropertiesValidations.GetCustomProperties()
      clientSideValidation.AddRange(FamilyIncomeFeeHistoryRepository.CustomPropertiesValidations.ClientSideValidations)
      ' Finds the first custom-property rule that makes Size required, so it can be dropped before
      ' merging; at most one such rule is removed. VB And evaluates both sides, so Message must be
      ' non-null on every rule checked.
      Dim clientSideValidation_customprop As CAREData.ModelValidation.ValidationBase = clientSideValidation.Find(Function(e) e.Field = "Size" And e.Message.Contains("required"))

      ' ViewData("ClientSideValidations") is used as a list right after this call, so this call
      ' must leave one there.
      SetClientSideValidationsExcludingCustomProp()
      If clientSideValidation_customprop IsNot Nothing Then
        clientSideValidation.Remove(clientSideValidation_customprop)
      End If
      ViewData("ClientSideValidations").AddRange(clientSideValidation)

      Dim newIncomeFeeHistory As CAREData.FamilyIncomeFeeHistory
      ' If creating the new record raises validation errors, they are recorded, validation is
      ' cancelled and New is called again so the form still renders. CancelValidation stays True
      ' for the rest of this request.
      Try
        newIncomeFeeHistory = RepositoryInterface.[New]
        ' The default schedule description is computed only on the success path. After the catch,
        ' the view gets no DefaultFamilyFeeScheduleDescriptionID.
        ViewData("DefaultFamilyFeeScheduleDescriptionID") = FamilyIncomeFeeHistoryRepository.FamilyFeeScheduleDescription(parentId, newIncomeFeeHistory.FamilyFeeEffectiveDate)
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        newIncomeFeeHistory = RepositoryInterface.[New]
      End Try

      Return View(newIncomeFeeHistory)
    End Function

    ''' <summary>
    ''' Builds a fresh default record, binds the posted form onto it and saves. Size and
    ''' FamilyFeeType are captured from the default before binding, so FamilySizeChanged and
    ''' FeeTypeChanged report whether the user moved them off their defaults. TempData carries these
    ''' flags across the redirect to Show, along with the category "05" NOA template count, the
    ''' first-income flag and the default NOA effective date.
    ''' </summary>
    Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult
      ViewData("Mode") = "AddIncome"
      TempData("ShowAdd") = form.Item("ShowAdd")
      ViewData("FamilyFees") = New CAREData.FamilyFee With {.FTFee = 0.0, .HourlyFee = 0.0, .IncomeTotal = 0.0, .Percentile = 0.0, .PTFee = 0.0, .Rank = 0}
      ViewData("FoodProgramEligibility") = New CAREData.FoodProgramEligibility With {.Eligibility = "", .IncomeTotal = 0.0}
      TempData("IncomeChanged") = False
      ' A blank EffectiveDate falls back to today. This value feeds only the NOA template count
      ' and is not bound from here.
      Dim effectiveDate As DateTime = If(form.Item("EffectiveDate") <> "", CDate(form.Item("EffectiveDate")), Date.Today)
      ' Reuses the NOATemplateCount action and reads the count back out of its JsonResult data,
      ' late-bound.
      TempData("NOATemplateCountNewIncome") = NOATemplateCount(parentId, effectiveDate, "05").Data.count
      ' True only when the family has no records before this save, meaning this create will be the
      ' family's initial income.
      TempData("InitailIncome") = If(FamilyIncomeFeeHistoryRepository.List(parentId).Count = 0, True, False)
      TempData("DefaultNOAEffectiveDate") = FamilyIncomeFeeHistoryRepository.DefaultNOAEffectiveDate

      ViewData("parentId") = parentId
      SetClientSideValidations()

      Dim tempFamilyIncomeFeeHistory As CAREData.FamilyIncomeFeeHistory
      ' Declared as Object so that later access to Size, ID and FamilyFeeType is late-bound, and
      ' BindModel's Object result can be assigned directly.
      Dim FamilyIncomeFeeHistory As New Object
      Dim FamilyFeeTypeRights As SecurityRight = FamilyIncomeFeeHistoryRepository.FamilyFeeTypeRights
      Try
        tempFamilyIncomeFeeHistory = RepositoryInterface.[New]
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        tempFamilyIncomeFeeHistory = RepositoryInterface.[New]
        ' Validation is re-enabled here so that the save below is still validated.
        PrimaryRepository.SecurityValidations.CancelValidation = False
      End Try
      FamilyIncomeFeeHistory = tempFamilyIncomeFeeHistory
      Dim defaultSize As Object = tempFamilyIncomeFeeHistory.Size
      Dim defaultFeeType As Object = tempFamilyIncomeFeeHistory.FamilyFeeType

      FamilyIncomeFeeHistory = BindModel(FamilyIncomeFeeHistory, form)
      ' When a rights object exists but grants neither add nor view on the fee type, any posted
      ' fee type is discarded. With either right True, the value is kept.
      If FamilyFeeTypeRights IsNot Nothing AndAlso (Not FamilyFeeTypeRights.CanAdd And Not FamilyFeeTypeRights.CanView) Then
        FamilyIncomeFeeHistory.FamilyFeeType = Nothing
      End If

      ' Compares the default captured before binding with the bound value, late-bound. For
      ' example, a default Size of 3 with a posted 4 gives True.
      TempData("FamilySizeChanged") = (defaultSize <> FamilyIncomeFeeHistory.Size)
      TempData("FeeTypeChanged") = (defaultFeeType <> FamilyIncomeFeeHistory.FamilyFeeType)

      ' An ID of 0 on the new record is replaced with the posted ID string, converted late-bound.
      If FamilyIncomeFeeHistory.ID IsNot Nothing And FamilyIncomeFeeHistory.ID = 0 Then
        FamilyIncomeFeeHistory.ID = form.Item("ID")
      End If

      Try
        ' On success the result of Create replaces the local object, so ID holds the saved key
        ' used in the redirect.
        FamilyIncomeFeeHistory = RepositoryInterface.Create(FamilyIncomeFeeHistory)
        ViewData("RecordSaved") = True

        ' The bound sizes, passed through DefaultIfEmpty with 0, go into TempData. Show compares
        ' them with the stored record to flag unsaved sizes.
        TempData("UnSavedFFSize") = DefaultIfEmpty(FamilyIncomeFeeHistory.Size, 0)
        TempData("UnSavedFPSize") = DefaultIfEmpty(FamilyIncomeFeeHistory.FoodProgramSize, 0)

        ' With non-inline listing the user is redirected to Show, so only TempData reaches that
        ' next request. With inline listing, Show is rendered directly from the in-memory object.
        If InlineStyleListing = False Then
          DisplayNotice(CreateSuccessMessage)
          Return RedirectToAction("Show", New With {.ID = FamilyIncomeFeeHistory.ID, .parentId = parentId})
        Else
          Return View("Show", FamilyIncomeFeeHistory)
        End If
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        DisplayNotice(ex.Message)
        ViewData("RecordSaved") = False
        TempData("UnSavedFFSize") = DefaultIfEmpty(FamilyIncomeFeeHistory.Size, 0)
        TempData("UnSavedFPSize") = DefaultIfEmpty(FamilyIncomeFeeHistory.FoodProgramSize, 0)
        ' Validation errors are kept in TempData as well as ViewData, so they are available to the
        ' next request even though this branch renders Add directly.
        TempData("ValidationErrors") = ViewData("ValidationErrors")
        Return View("Add", FamilyIncomeFeeHistory)
      Catch ex As Exception
        ProcessSystemError(ex)
        Return View("Add", FamilyIncomeFeeHistory)
      End Try
    End Function

    ''' <summary>
    ''' Loads one record and renders it with its calculated fees and food program eligibility.
    ''' Rights flags default to True when no rights object exists. Flags left in TempData by Create
    ''' or Update are moved into ViewData. If loading fails, an empty new record is shown instead,
    ''' with validation cancelled.
    ''' </summary>
    Public Overrides Function Show(ByVal id As Integer,
      Optional ByVal parentId As Integer = 0, Optional ByVal url As String = "") As ActionResult
      Dim FamilyFeeTypeRights As SecurityRight = FamilyIncomeFeeHistoryRepository.FamilyFeeTypeRights
      Dim familyFeeScheduleRights As SecurityRight = FamilyIncomeFeeHistoryRepository.FamilyFeeScheduleRights
      ViewData("Mode") = "EditIncome"
      ViewData("ShowAdd") = TempData("ShowAdd")
      ViewData("RecordSaved") = TempData("RecordSaved")
      ViewData("AllowEdit_FFT") = If(FamilyFeeTypeRights IsNot Nothing, FamilyFeeTypeRights.CanEdit, True)
      ViewData("AllowView_FFT") = If(FamilyFeeTypeRights IsNot Nothing, FamilyFeeTypeRights.CanView, True)

      ViewData("AllowView_FFSched") = If(familyFeeScheduleRights IsNot Nothing, familyFeeScheduleRights.CanView, True)
      ViewData("AllowEdit_FFSched") = If(familyFeeScheduleRights IsNot Nothing, familyFeeScheduleRights.CanEdit, True)

      '#214 Check for enabled validations in admin modules with save and not close
      Dim clientSideValidation As New List(Of CAREData.ModelValidation.ValidationBase)
      ' Applies the same Size-required filtering as Add, except that GetCustomProperties is called
      ' here with False as its second argument.
      FamilyIncomeFeeHistoryRepository.CustomPropertiesValidations.GetCustomProperties(, False)
      clientSideValidation.AddRange(FamilyIncomeFeeHistoryRepository.CustomPropertiesValidations.ClientSideValidations)
      Dim clientSideValidation_customprop As CAREData.ModelValidation.ValidationBase = clientSideValidation.Find(Function(e) e.Field = "Size" And e.Message.Contains("required"))

      SetClientSideValidationsExcludingCustomProp()
      If clientSideValidation_customprop IsNot Nothing Then
        clientSideValidation.Remove(clientSideValidation_customprop)
      End If
      ViewData("ClientSideValidations").AddRange(clientSideValidation)

      Dim familyIncomeFeeHistory As CAREData.FamilyIncomeFeeHistory
      ViewData("parentId") = parentId

      ViewData("DefaultFamilyExceedRecertToBlank") = New DatabaseUtilities(CAREDataRepository.Entities.Connection).GetSystemOption("DefaultInitialAndRecertOptInIncomeToBlank")
      ViewData("NotifyFamilyExceedRecert") = New DatabaseUtilities(CAREDataRepository.Entities.Connection).GetSystemOption("FamilyIncomeExceedsMaxPercentNotificationRecert")

      Try
        familyIncomeFeeHistory = FamilyIncomeFeeHistoryRepository.Find(id)
        ViewData("DefaultFamilyFeeScheduleDescriptionID") = FamilyIncomeFeeHistoryRepository.FamilyFeeScheduleDescription(parentId, familyIncomeFeeHistory.FamilyFeeEffectiveDate)
      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        familyIncomeFeeHistory = RepositoryInterface.[New]
      Catch ex As Exception
        ProcessSystemError(ex)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        familyIncomeFeeHistory = RepositoryInterface.[New]
      End Try

      ' Fees are calculated unless the assessment is 2 (Food Program Only), in which case
      ' ViewData("FamilyFees") stays unset. Eligibility below is always calculated.
      If familyIncomeFeeHistory.IncomeAssessment <> 2 Then
        ViewData("FamilyFees") = FamilyIncomeFeeHistoryRepository.CalculateFamilyFee(familyIncomeFeeHistory)
      End If

      ViewData("FoodProgramEligibility") = FamilyIncomeFeeHistoryRepository.CalculateFoodProgramEligibility(familyIncomeFeeHistory)
      ViewData("NOATemplateCountIncomeChange") = TempData("NOATemplateCountIncomeChange")
      ViewData("IncomeChanged") = TempData("IncomeChanged")
      ViewData("NOATemplateCountNewIncome") = TempData("NOATemplateCountNewIncome")
      ViewData("InitailIncome") = TempData("InitailIncome")
      ViewData("DefaultNOAEffectiveDate") = TempData("DefaultNOAEffectiveDate")
      ViewData("FamilySizeChanged") = TempData("FamilySizeChanged")
      ViewData("FeeTypeChanged") = TempData("FeeTypeChanged")
      ' UnSavedFFSize and UnSavedFPSize are read from ViewData next, but Create and Update only
      ' place them in TempData, so this copy is what makes them visible here.
      TempData.CopyTo(ViewData)

      ' Turns the stashed number into a flag: True when the stored Size differs from the value
      ' bound in the last save attempt. For example, stored 4 and stashed 5 gives True. With
      ' nothing stashed, Convert.ToInt32(Nothing) is 0 and the IsNot Nothing test makes the flag
      ' False.
      ViewData("UnSavedFFSize") = CBool(familyIncomeFeeHistory.Size <> System.Convert.ToInt32(ViewData("UnSavedFFSize")) And ViewData("UnSavedFFSize") IsNot Nothing)
      ViewData("UnSavedFPSize") = CBool(familyIncomeFeeHistory.FoodProgramSize <> System.Convert.ToInt32(ViewData("UnSavedFPSize")) And ViewData("UnSavedFPSize") IsNot Nothing)

      Return View("Show", familyIncomeFeeHistory)
    End Function

    ''' <summary>
    ''' Loads the stored record, compares the posted income, size and fee type with the prior income
    ''' for the effective date, then binds the form and saves. If loading fails, nothing is saved;
    ''' the action redirects back to Show, or renders Edit with inline listing.
    ''' </summary>
    Public Overrides Function Update(ByVal id As Integer, ByVal form As FormCollection,
      Optional ByVal parentId As Integer = 0) As ActionResult

      ' A logger is created on each call, and only the two load-failure branches below write to
      ' it.
      Log = log4net.LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType)
      Dim familyIncomeFeeHistory As CAREData.FamilyIncomeFeeHistory
      Dim FamilyFeeTypeRights As SecurityRight
      Dim newFamilyIncomeFeeHistory As New Object
      ' A blank EffectiveDate falls back to today. This date drives both the NOA count and
      ' GetPriorIncome.
      Dim EffectiveDate As Date = If((form.Item("EffectiveDate") <> ""), CDate(form.Item("EffectiveDate")), Date.Today)

      ViewData("Mode") = "EditIncome"
      ViewData("parentId") = parentId
      ViewData("InitailIncome") = form.Item("InitailIncome")

      Try
        FamilyFeeTypeRights = FamilyIncomeFeeHistoryRepository.FamilyFeeTypeRights
        SetClientSideValidations()
        ' Uses NOA category "01" here, where Create uses "05".
        TempData("NOATemplateCountIncomeChange") = NOATemplateCount(parentId, EffectiveDate, "01").Data.count
        TempData("DefaultNOAEffectiveDate") = FamilyIncomeFeeHistoryRepository.DefaultNOAEffectiveDate
        ViewData.CopyTo(TempData)

        familyIncomeFeeHistory = FamilyIncomeFeeHistoryRepository.Find(id)
      Catch ex As ModelValidationException
        Log.Error(ex.Message + " " + ex.StackTrace.ToString())
        ProcessValidationErrors(ex, PrimaryRepository)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        familyIncomeFeeHistory = RepositoryInterface.[New]
        PrimaryRepository.SecurityValidations.CancelValidation = False
        If InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.ID = id, .parentId = parentId})
        End If
        Return View("Edit", familyIncomeFeeHistory)
      Catch ex As Exception
        Log.Error(ex.Message + " " + ex.StackTrace.ToString())
        ProcessSystemError(ex)
        PrimaryRepository.SecurityValidations.CancelValidation = True
        familyIncomeFeeHistory = RepositoryInterface.[New]
        PrimaryRepository.SecurityValidations.CancelValidation = False
        If InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.ID = id, .parentId = parentId})
        End If
        Return View("Edit", familyIncomeFeeHistory)
      End Try

      ' The prior income is looked up for the family as of the posted effective date, and the
      ' change flags are measured against it.
      Dim priorIncomeItem As PriorIncomeItem
      priorIncomeItem = FamilyIncomeFeeHistoryRepository.GetPriorIncome(parentId, EffectiveDate)
      ' With no prior income record, all three change flags are False. Otherwise each flag
      ' compares the prior value with the posted one; for example, prior IncomeTotal 30000 and
      ' posted 32000 gives IncomeChanged True. Posted values go through CInt, so they must be
      ' numeric strings.
      If priorIncomeItem Is Nothing Then
        TempData("IncomeChanged") = False
        TempData("FamilySizeChanged") = False
        TempData("FeeTypeChanged") = False
      Else
        TempData("IncomeChanged") = CBool(DefaultIfEmpty(priorIncomeItem.IncomeTotal, 0) <> (CInt(DefaultIfEmpty(form.Item("IncomeTotal"), 0))))
        TempData("FamilySizeChanged") = CBool(DefaultIfEmpty(priorIncomeItem.Size, 0) <> (CInt(DefaultIfEmpty(form.Item("Size"), 0))))
        ' Unlike the other two comparisons, the prior FamilyFeeType is compared without
        ' DefaultIfEmpty.
        TempData("FeeTypeChanged") = CBool(priorIncomeItem.FamilyFeeType <> (CInt(DefaultIfEmpty(form.Item("FamilyFeeType"), 0))))
      End If

      ' The loaded record itself is bound, so the form values are written onto the same entity
      ' that Find returned.
      newFamilyIncomeFeeHistory = familyIncomeFeeHistory
      newFamilyIncomeFeeHistory = BindModel(newFamilyIncomeFeeHistory, form)
      If FamilyFeeTypeRights IsNot Nothing AndAlso (Not FamilyFeeTypeRights.CanEdit And Not FamilyFeeTypeRights.CanView) Then
        newFamilyIncomeFeeHistory.FamilyFeeType = Nothing
      End If

      ' Need to get the latest calculated incom to eligibility values.
      ViewData("FamilyFees") = FamilyIncomeFeeHistoryRepository.CalculateFamilyFee(familyIncomeFeeHistory)
      ' Both calculations use familyIncomeFeeHistory, which after binding is the same object as
      ' newFamilyIncomeFeeHistory, so they reflect the posted values before the save.
      ViewData("FoodProgramEligibility") = FamilyIncomeFeeHistoryRepository.CalculateFoodProgramEligibility(familyIncomeFeeHistory)

      Try
        ' On success, RecordSaved travels through TempData to Show, which moves it into ViewData.
        newFamilyIncomeFeeHistory = RepositoryInterface.Update(newFamilyIncomeFeeHistory)
        TempData("RecordSaved") = True
        If InlineStyleListing = False Then
          DisplayNotice(UpdateSuccessMessage)
          Return RedirectToAction("Show", New With {.ID = newFamilyIncomeFeeHistory.ID, .parentId = parentId})
        End If
        Return View("Show", newFamilyIncomeFeeHistory)

      Catch ex As ModelValidationException
        ProcessValidationErrors(ex, PrimaryRepository)
        If InlineStyleListing = False Then
          Dim messageText As String = ex.Message
          DisplayNotice(messageText)
          TempData("RecordSaved") = False
          ' With non-inline listing, the error case also redirects to Show. It carries the unsaved
          ' sizes and validation errors in TempData, so Show can flag sizes that differ from the
          ' stored record.
          TempData("UnSavedFFSize") = DefaultIfEmpty(newFamilyIncomeFeeHistory.Size, 0)
          TempData("UnSavedFPSize") = DefaultIfEmpty(newFamilyIncomeFeeHistory.FoodProgramSize, 0)
          TempData("ValidationErrors") = ViewData("ValidationErrors")
          Return RedirectToAction("Show", New With {.ID = newFamilyIncomeFeeHistory.ID, .parentId = parentId})
        End If
        Return View("Edit", newFamilyIncomeFeeHistory)
      Catch ex As Exception
        ProcessSystemError(ex)
        If InlineStyleListing = False Then
          Return RedirectToAction("Show", New With {.ID = newFamilyIncomeFeeHistory.ID, .parentId = parentId})
        End If
        Return View("Edit", newFamilyIncomeFeeHistory)
      End Try

    End Function

    ''' <summary>
    ''' Looks up the stored record by ID through the family-scoped repository, then returns its
    ''' calculated FamilyFee as JSON. POST only.
    ''' </summary>
    <HttpPost()>
    Public Function CalculateFamilyFees(ByVal FamilyID As Integer,
                                         ByVal familyIncomeFeeHistoryID As Integer) As JsonResult

      Dim familyFees As CAREData.FamilyFee
      Dim FFEHistory As CAREData.FamilyIncomeFeeHistory = FamilyIncomeFeeHistoryRepository.Find(familyIncomeFeeHistoryID)
      familyFees = FamilyIncomeFeeHistoryRepository.CalculateFamilyFee(FFEHistory)

      Return Json(familyFees)
    End Function

    ''' <summary>
    ''' Looks up the stored record by ID, then returns its food program eligibility as JSON. POST
    ''' only.
    ''' </summary>
    <HttpPost()>
    Public Function CalculateFoodProgramEligibility(ByVal FamilyID As Integer,
                                         ByVal familyIncomeFeeHistoryID As Integer) As JsonResult
      Dim foodProgramEligibility As CAREData.FoodProgramEligibility
      Dim FFEHistory As CAREData.FamilyIncomeFeeHistory = FamilyIncomeFeeHistoryRepository.Find(familyIncomeFeeHistoryID)
      foodProgramEligibility = FamilyIncomeFeeHistoryRepository.CalculateFoodProgramEligibility(FFEHistory)

      Return Json(foodProgramEligibility)
    End Function

    ''' <summary>
    ''' Returns both calculations in one JSON object. Fees are computed unless the assessment is 2
    ''' and eligibility unless it is 1, so a skipped part serialises as null; assessment 0 fills
    ''' both. Omitted sizes arrive as 0, because Nothing for an Integer is 0.
    ''' </summary>
    <HttpPost()>
    Public Function CalculateIncomeTotals(ByVal FamilyID As Integer,
                                         ByVal familyIncomeFeeHistoryID As Integer,
                                         Optional ByVal familyFeeSize As Integer = Nothing,
                                         Optional ByVal foodProgramSize As Integer = Nothing) As JsonResult

      Dim familyFees As CAREData.FamilyFee
      Dim foodProgramEligibility As CAREData.FoodProgramEligibility
      Dim FFEHistory As CAREData.FamilyIncomeFeeHistory = FamilyIncomeFeeHistoryRepository.Find(familyIncomeFeeHistoryID)

      If FFEHistory.IncomeAssessment <> 2 Then
        familyFees = FamilyIncomeFeeHistoryRepository.CalculateFamilyFee(FFEHistory, familyFeeSize)
      End If

      If FFEHistory.IncomeAssessment <> 1 Then
        foodProgramEligibility = FamilyIncomeFeeHistoryRepository.CalculateFoodProgramEligibility(FFEHistory, foodProgramSize)
      End If
      Return Json(New With {.FamilyFees = familyFees, .FoodProgram = foodProgramEligibility})
    End Function

    ''' <summary>
    ''' Returns hasIncome 1 only when system option NotifyIncomeCheckUponNewChild is 1 and the
    ''' family has at least one record. Otherwise it returns 0, including whenever the option is not
    ''' 1. GET is allowed.
    ''' </summary>
    Public Function HasInitialIncome(FamilyID As Integer) As JsonResult

      Dim intNotifyInitailIncome As Integer = CAREDataRepository.GetSystemOption("NotifyIncomeCheckUponNewChild")
      Dim lstIncome As List(Of CAREData.FamilyIncomeFeeHistory) = FamilyIncomeFeeHistoryRepository.List(FamilyID)
      Dim intCount As Integer = 0
      If intNotifyInitailIncome = 1 Then
        If lstIncome Is Nothing Then
          intCount = 0
        Else
          If lstIncome.Count >= 1 Then
            intCount = 1
          End If
        End If
      End If
      Return Json(New With {.hasIncome = intCount}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Derives the default family fee effective date from an income effective date: add the
    ''' configured day count, then one month, then take the first of that month. For example, 15
    ''' days from 20 March gives 4 April, then 4 May, so the result is 1 May. With a day count of 0
    ''' or less, the income date itself is returned. A string that is not a date returns Nothing
    ''' instead of JSON. The date is formatted with CStr, so it follows the current culture.
    ''' </summary>
    <HttpGet()>
    Public Function RecalculateFamilyFeeEffectiveDate(ByVal IncomeEffectiveDate As String) As JsonResult
      If IsDate(IncomeEffectiveDate) Then
        Dim intIncomeFeeEffectiveDateDays As Integer = FamilyIncomeFeeHistoryRepository.GetIncomeFeeEffectiveDateDays()
        Dim dtmIncomeEffectiveDate As Date = DateAdd(DateInterval.Month, 1,
                                                                  DateAdd(DateInterval.Day, intIncomeFeeEffectiveDateDays, CDate(IncomeEffectiveDate)))
        Dim dtmFamilyFeeEffectiveDate As Date = If(intIncomeFeeEffectiveDateDays <= 0, CDate(IncomeEffectiveDate),
        New DateTime(dtmIncomeEffectiveDate.Year, dtmIncomeEffectiveDate.Month, 1))
        Return Json(New With {.newFamilyFeeEffectiveDate = CStr(dtmFamilyFeeEffectiveDate)}, JsonRequestBehavior.AllowGet)
      End If
      Return Nothing
    End Function

    ''' <summary>
    ''' Decides whether to warn that income exceeds the max percent. InitialStateMedian selects
    ''' which notification option applies: true uses the new-family option, false the recert option.
    ''' A warning needs that option to be 1 and GetIncomeExceedsMaxPercent to return a row with a
    ''' non-zero FamilyID. MaxPercentage is a fraction converted to a whole percent; for example,
    ''' 0.85 gives 85.
    ''' </summary>
    <HttpGet()>
    Public Function CheckIncomeExceedsMaxPercent(ByVal familyIncomeFeeHistoryID As Integer) As JsonResult

      Dim booIncomeExceedsMaxPercent As Boolean = False
      Dim maxPercentSystemOptValue As Integer = 0

      Dim intFEDNotifyMaxPercent As Nullable(Of Integer) = FamilyIncomeFeeHistoryRepository.GetFamilyIncomeExceedsMaxPercentNotification()
      Dim intFEDNotifyMaxPercentRecert As Nullable(Of Integer) = FamilyIncomeFeeHistoryRepository.GetFamilyIncomeExceedsMaxPercentNotificationRecert()

      Dim FFEHistory As CAREData.FamilyIncomeFeeHistory = FamilyIncomeFeeHistoryRepository.Find(familyIncomeFeeHistoryID)

      Dim excdeedMaxpercentResult = FamilyIncomeFeeHistoryRepository.GetIncomeExceedsMaxPercent(familyIncomeFeeHistoryID)

      Dim booIsNewFamily As Nullable(Of Boolean)
      Dim booInitialAndRecert As Nullable(Of Boolean)

      ' Only one of the two flags can be True for a given record. A missing option makes the
      ' comparison Nothing, which the test below treats as not notified.
      booIsNewFamily = If(FFEHistory.InitialStateMedian, intFEDNotifyMaxPercent = 1, False)
      booInitialAndRecert = If(Not FFEHistory.InitialStateMedian, intFEDNotifyMaxPercentRecert = 1, False)

      If (booIsNewFamily = True OrElse booInitialAndRecert = True) AndAlso Not excdeedMaxpercentResult Is Nothing AndAlso excdeedMaxpercentResult.FamilyID <> 0 Then
        booIncomeExceedsMaxPercent = True
        maxPercentSystemOptValue = Convert.ToInt32((excdeedMaxpercentResult.MaxPercentage * 100).Value)
      End If
      booIncomeExceeds = booIncomeExceedsMaxPercent
      ' Stored in Session, keyed by family ID, so that GenerateNOA in a later request can read it.
      Session("IncomeExceeds" & FFEHistory.FamilyID) = booIncomeExceedsMaxPercent

      Return Json(New With {.IncomeExcess = booIncomeExceedsMaxPercent, .IncomeExceedsMaxPercent = maxPercentSystemOptValue}, JsonRequestBehavior.AllowGet)

    End Function

    ''' <summary>
    ''' Checks the given dates against the family's other records, excluding record ID, and returns
    ''' a code. The codes are: 1 income date only, 2 fee date only, 3 food program date only, 5
    ''' income and fee, 6 income and food program, 4 all three, 0 none. A fee clash together with a
    ''' food program clash but no income clash reports 2, because that pair has no combined code.
    ''' </summary>
    Public Function ValidateEffectiveDates(ByVal ID As Integer, ByVal IncomeEffectiveDate As Date?,
        ByVal FeeEffectiveDate As Date?, ByVal FoodProgramCertDate As Date?, ByVal FamilyID As Integer, Optional incomeAssessment As Integer = -1) As JsonResult

      Dim intValidateResult As Integer = 0
      Dim booIncomeEffectDateExists As Boolean = False
      Dim booFeeEffectDateExists As Boolean = False
      Dim booFoodProgramEffectDateExists As Boolean = False
      Dim incomeFeeHistory As List(Of CAREData.FamilyIncomeFeeHistory) = FamilyIncomeFeeHistoryRepository.List(FamilyID)
      Dim foundFamilyIncomeFeeHistory As CAREData.FamilyIncomeFeeHistory = Nothing
      Dim foundFamilyIncomeFeeHistoryFamilyFeeEffDate As CAREData.FamilyIncomeFeeHistory = Nothing
      Dim foundFoodFamilyFeeHistoryFoodEffDate As CAREData.FamilyIncomeFeeHistory = Nothing
      Dim intIncomeAssessment As Integer
      ' A negative incomeAssessment, which is the default -1, means the stored assessment of
      ' record ID is used. In that case ID must match an existing record of the family.
      If (incomeAssessment >= 0) Then
        intIncomeAssessment = incomeAssessment
      Else
        intIncomeAssessment = incomeFeeHistory.Find(Function(e) e.ID = ID).IncomeAssessment
      End If


      If IncomeEffectiveDate.HasValue Then
        ' The record's own ID is excluded, so re-saving a record does not clash with its own
        ' dates. Only the first matching record is kept.
        foundFamilyIncomeFeeHistory = incomeFeeHistory.Find(Function(e) e.EffectiveDate = IncomeEffectiveDate And e.ID <> ID And e.EffectiveDate <> Nothing)
        If Not foundFamilyIncomeFeeHistory Is Nothing Then
          booIncomeEffectDateExists = True
        Else
          booIncomeEffectDateExists = False
        End If
      End If

      ' Income Assessment: 2 - Food Program Only
      If intIncomeAssessment <> 2 Then
        ' The fee date is checked only when the assessment is not 2 (Food Program Only). The food
        ' program date below is checked only when it is not 1 (Child Care Subsidy Only). For 0,
        ' both are checked.
        If FeeEffectiveDate.HasValue Then
          foundFamilyIncomeFeeHistoryFamilyFeeEffDate = incomeFeeHistory.Find(Function(e) e.FamilyFeeEffectiveDate = FeeEffectiveDate And e.ID <> ID And e.FamilyFeeEffectiveDate IsNot Nothing)
        End If

        If Not foundFamilyIncomeFeeHistoryFamilyFeeEffDate Is Nothing Then
          booFeeEffectDateExists = True
        Else
          booFeeEffectDateExists = False
        End If
      End If

      ' Income Assessment: 1 - Child Care Subsidy Only
      If intIncomeAssessment <> 1 Then
        If FoodProgramCertDate.HasValue Then
          foundFoodFamilyFeeHistoryFoodEffDate = incomeFeeHistory.Find(Function(e) e.FoodProgramCertDate = FoodProgramCertDate And e.ID <> ID And e.FoodProgramCertDate IsNot Nothing)
        End If

        If Not foundFoodFamilyFeeHistoryFoodEffDate Is Nothing Then
          booFoodProgramEffectDateExists = True
        Else
          booFoodProgramEffectDateExists = False
        End If
      End If

      If booIncomeEffectDateExists And booFeeEffectDateExists And booFoodProgramEffectDateExists Then
        intValidateResult = 4
      ElseIf booIncomeEffectDateExists And booFeeEffectDateExists Then
        intValidateResult = 5
      ElseIf booIncomeEffectDateExists And booFoodProgramEffectDateExists Then
        intValidateResult = 6
      ElseIf booIncomeEffectDateExists Then
        intValidateResult = 1
      ElseIf booFeeEffectDateExists Then
        intValidateResult = 2
      ElseIf booFoodProgramEffectDateExists Then
        intValidateResult = 3
      End If

      Return Json(New With {.duplicateResult = intValidateResult}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Builds the fixed list of the three income assessment codes tested throughout this
    ''' controller: 0 both, 1 subsidy only, 2 food program only. The IDs are strings.
    ''' </summary>
    Public Function ReturnIncomeAssessments() As List(Of IncomeAssessement)

      Dim list As List(Of IncomeAssessement)
      list = New List(Of IncomeAssessement) _
      From {New IncomeAssessement With
            {.ID = "0", .Text = "Child Care Subsidy and Food Program"},
            New IncomeAssessement With
            {.ID = "1", .Text = "Child Care Subsidy Only"},
            New IncomeAssessement With
            {.ID = "2", .Text = "Food Program Only"}}

      Return list

    End Function

    ''' <summary>
    ''' Holds one ID/Text pair for the assessment options.
    ''' </summary>
    Public Class IncomeAssessement
      Public Property ID() As String
      Public Property Text() As String
    End Class

    ''' <summary>
    ''' Binds a smaller field set than BindModel, with no income totals, fee type or schedule
    ''' fields. ToValueProvider is called late-bound on whatever object is passed in.
    ''' </summary>
    Private Function UpdateIncomeFeeInformation(ByRef IncomeFeeRecord As Object,
                                                ByVal IncomeFeeData As Object) As Boolean

      Return TryUpdateModel(IncomeFeeRecord,
                            New String() {"IncomeAssessment", "EffectiveDate", "FamilyFeeEffectiveDate",
                                          "FoodProgramCertDate", "Size", "WaiveFee",
                                          "FoodProgramSize", "WaiveFoodProgramEligibility"},
                                          IncomeFeeData.ToValueProvider)

    End Function

    ''' <summary>
    ''' Picks the NOA option for either a new income record or an income change, and returns the
    ''' integer as JSON under the name option (bracketed because Option is a VB keyword).
    ''' </summary>
    Public Function GenerateNOAOption(ByVal newIncomeRecord As Boolean) As JsonResult
      Dim noaOption As Integer
      If newIncomeRecord Then
        noaOption = FamilyIncomeFeeHistoryRepository.GenerateInitialIncomeNOAOption()
      Else
        noaOption = FamilyIncomeFeeHistoryRepository.GenerateChangeIncomeNOAOption()
      End If
      Return Json(New With {.[option] = noaOption}, JsonRequestBehavior.AllowGet)
    End Function

    ''' <summary>
    ''' Create and Update also call this directly and read .Data.count from the returned JsonResult.
    ''' </summary>
    Public Function NOATemplateCount(ByVal familyID As Integer, ByVal EffectiveDate As DateTime,
                                            ByVal NOACategoryCode As String) As JsonResult
      Dim NOATemplateTotal As Integer
      NOATemplateTotal = FamilyIncomeFeeHistoryRepository.NOATemplateCount(familyID, EffectiveDate, NOACategoryCode)
      Return Json(New With {.count = NOATemplateTotal}, JsonRequestBehavior.AllowGet)
    End Function


    ''' <summary>
    ''' Renders the template list for a family, date and category, and passes the inputs and the
    ''' template count to the view through ViewData.
    ''' </summary>
    Public Function NOATemplateSelection(ByVal familyID As Integer, ByVal EffectiveDate As DateTime,
                                         ByVal NOACategoryCode As String, ByVal GenerateNOAOption As Integer, NewIncomeRecord As Boolean) As ActionResult

      ViewData("FamilyID") = familyID
      ViewData("EffectiveDate") = EffectiveDate
      ViewData("GenerateNOAOption") = GenerateNOAOption
      ViewData("NOACategoryCode") = NOACategoryCode
      ViewData("NewIncomeRecord") = NewIncomeRecord

      Dim NOATemplatesList As List(Of CAREData.NOATemplateItem)
      NOATemplatesList = FamilyIncomeFeeHistoryRepository.NOATemplateList(familyID, EffectiveDate, NOACategoryCode)
      ViewData("Count") = NOATemplatesList.Count
      Return View(NOATemplatesList)
    End Function

    ''' <summary>
    ''' Creates an NOA for the family. The exceeds flag comes from the Session entry that
    ''' CheckIncomeExceedsMaxPercent wrote for this family, and is False when that check has not run
    ''' in this session. A TemplateID of 0 means no template was picked, so the repository chooses
    ''' one for the family, date and category; any other ID is used as given.
    ''' </summary>
    Public Function GenerateNOA(ByVal familyID As Integer, ByVal EffectiveDate As DateTime,
                                ByVal NOACategoryCode As String, ByVal TemplateID As Integer, ByVal NewIncomeRecord As Boolean) As JsonResult
      Dim NOA As CAREData.FamilyNOA
      booIncomeExceeds = CBool(If(Session("IncomeExceeds" & familyID), False))
      If TemplateID = 0 Then
        TemplateID = FamilyIncomeFeeHistoryRepository.NOATemplateID(familyID, EffectiveDate, NOACategoryCode)
        NOA = FamilyIncomeFeeHistoryRepository.GenerateNOA(familyID, EffectiveDate, TemplateID, NewIncomeRecord, booIncomeExceeds)
      Else
        NOA = FamilyIncomeFeeHistoryRepository.GenerateNOA(familyID, EffectiveDate, TemplateID, NewIncomeRecord, booIncomeExceeds)
      End If
      ' Only the new NOA's ID and FamilyID are returned to the caller.
      Return Json(New With {.NOAID = NOA.ID, .familyID = NOA.FamilyID}, JsonRequestBehavior.AllowGet)
    End Function

  End Class
End Namespace
