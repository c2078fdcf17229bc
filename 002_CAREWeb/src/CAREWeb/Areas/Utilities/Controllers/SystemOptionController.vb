' Serves the system options utility screens. Index lists the option categories. OptionData loads
' every stored option into ViewData for the chosen category's view. UpdateOptions writes each
' posted form field back through Update, then shows that category again. A repository built for
' each request in OnActionExecuting supplies the options and the audit and holiday side effects.
' Some options are stored in a different shape than the screen shows, so OptionData and
' UpdateOptions convert them in opposite directions. CriteriaValidator holds the field rules that
' OptionValidations registers and turns into client-side validations for the views.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations


Namespace CAREWeb.Areas.UtilitiesArea.Controllers
Public Class SystemOptionController
    Inherits SecureController

    ''' <summary>
    ''' Created in OnActionExecuting for each action and tied to the signed-in user's name; every
    ''' action below relies on it having been set first.
    ''' </summary>
    Dim CAREDataRepository As CAREDataRepository
    ''' <summary>
    ''' Shortcut to the option repository of CAREDataRepository, which is also registered as the
    ''' controller's primary repository.
    ''' </summary>
    Dim SystemOptionRepository As SystemOptionRepository
    ''' <summary>
    ''' Collects the rules added by OptionValidations; their client-side form reaches the views
    ''' through ViewData.
    ''' </summary>
    Public Validator As New CriteriaValidator

    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ' Built after the base handling runs, so each action sees a repository bound to the
        ' current user name.
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        SystemOptionRepository = CAREDataRepository.SystemOptionRepository
        SetPrimaryRepository(SystemOptionRepository)
    End Sub

    '
    ' GET: /Utilities/SystemOption/

    Function Index() As ActionResult
        OptionValidations()
        ' Keys are the view names that OptionData renders and that come back in the form as
        ' OptionCategory; values are the labels shown, e.g. key StateReportFormat is displayed as
        ' State Report Format.
        Dim OptionCategories As New Dictionary(Of String, String)
        OptionCategories.Add("General", "General")
        OptionCategories.Add("Validation", "Validation")
        OptionCategories.Add("ProviderPayment", "Provider Payment")
        OptionCategories.Add("Calculation", "Calculation")
        OptionCategories.Add("StateReportFormat", "State Report Format")
        OptionCategories.Add("MiscFormat", "Misc. Format")
        OptionCategories.Add("IncomeCalculation", "Income Calculation")
        OptionCategories.Add("TermOptions", "Term Options")
        OptionCategories.Add("ExternalApps", "External Applications")
        ViewData("OptionCategories") = OptionCategories
        ' The screen opens on the General category.
        ViewData("OptionCategory") = "General"

        Return View()
    End Function

    ''' <summary>
    ''' Registers the date and numeric rules, keyed by form field name, then publishes their
    ''' client-side version to the view for the category screens.
    ''' </summary>
    Sub OptionValidations()
        Validator.Validations.Add(New ValidateDate("AccountClosingDate", "A valid account closing date is required."))
        Validator.Validations.Add(New ValidateDate("ProjectionStart", "A valid fiscal year start date is required."))
        Validator.Validations.Add(New ValidateDate("ProjectionStop", "A valid fiscal year stop date is required."))

        ' Cross-field rule that, per its message, keeps the fiscal stop date on or after the
        ' fiscal start date; the two single-date rules above check each field on its own.
        Validator.Validations.Add(New ValidateDateRange("ProjectionStart", "ProjectionStop", "The fiscal stop date must be on or after the fiscal start date."))

        Validator.Validations.Add(New ValidateDate("ChildAgeAsOfDate", "A valid date is required."))
        Validator.Validations.Add(New ValidateDate("TimeSheetAndPPRPrintingDisableDate", "A valid disable date is required."))
        Validator.Validations.Add(New ValidateNumeric("MaxDaysOldOpenInvoiceDate", "Max open family fee invoice days must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("MaxStateMedianFamilyIncomePercentage", "Max State Median Family Income Percentage must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("DatePacketGiven", "Date Packet Given must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("TimeSheetStatusEntriesPerBatch", "Attendance Sheet Status Entries Per Batch must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("ScheduleMaxHoursPerDay", "Schedule Max Hours Per Day must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("ScheduleMaxHoursPerWeek", "Schedule Max Hours Per Week must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("RequireChildSchoolAge", "Require Child School Age must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("MonthsAfterCashAidTermDate", "Months After CashAid Term Date must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("PasswordExpirationDays", "Password Expiration Days must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("IncomeFeeEffectiveDateDays", "Income Fee Effective Date Days must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("MaximumBestInterestDays", "Maximum Best Interest Days must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("MaximumUnexcusedDays", "Maximum Unexcused Days must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("TimeSheetsPerControlNumber", " Attendance Sheets Per ControlNumber must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("LinesPerCheckStub", "Lines Per CheckStub must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("DaysPastNOAEffectiveDate", "Days Past NOA Effective Date must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("DaysPastNOAAppealDate", "Days Past NOA Appeal Date must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("ASMI", " 801A income ceiling must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("DefaultTimeSheetFixedDay", "Default Attendance Sheet Due Date must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("DailyMultiplier", "Daily Multiplier must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("WeeklyMultiplier", "Weekly Multiplier must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("BiweeklyMultiplier", "Biweekly Multiplier must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("SemiMonthlyMultiplier", "SemiMonthly Multiplier must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("MonthlyMultiplier", "Monthly Multiplier must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("BimonthlyMultiplier", "Bimonthly Multiplier must be a numeric value."))
        Validator.Validations.Add(New ValidateNumeric("AnnuallyMultiplier", "Annually Multiplier must be a numeric value."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub


    ''' <summary>
    ''' Renders the view named by optionCategory, one of the Index keys, with every stored option
    ''' placed in ViewData under its option name, so each field reads its current value by that
    ''' name.
    ''' </summary>
    <HttpGet>
    Function OptionData(optionCategory As String) As ActionResult
        OptionValidations()
        ViewData("UserName") = CAREDataRepository.Username
        Dim SystemOptions As List(Of SystemOption) = CAREDataRepository.SystemOptions
        For Each SystemOption As SystemOption In SystemOptions
            ViewData(SystemOption.Name) = SystemOption.Value
        Next

        ' The four default-control options are rewritten only when all four exist. The three
        ' search-form values are cut to their last character, e.g. a stored value ending in 3
        ' becomes 3. The attendance entry value becomes 1 for txtTimeSheetID and 2 for anything
        ' else, the reverse of the mapping in UpdateOptions.
        If ViewData("ChildSearchFormDefaultControl") IsNot Nothing And ViewData("FamilySearchFormDefaultControl") IsNot Nothing And ViewData("ProviderSearchFormDefaultControl") IsNot Nothing And ViewData("TimeSheetEntryFormDefaultControl") IsNot Nothing Then
            ViewData("ChildSearchFormDefaultControl") = ViewData("ChildSearchFormDefaultControl").ToString.Substring(ViewData("ChildSearchFormDefaultControl").ToString.Length - 1)
            ViewData("FamilySearchFormDefaultControl") = ViewData("FamilySearchFormDefaultControl").ToString.Substring(ViewData("FamilySearchFormDefaultControl").ToString.Length - 1)
            ViewData("ProviderSearchFormDefaultControl") = ViewData("ProviderSearchFormDefaultControl").ToString.Substring(ViewData("ProviderSearchFormDefaultControl").ToString.Length - 1)

            If ViewData("TimeSheetEntryFormDefaultControl") = "txtTimeSheetID" Then
                ViewData("TimeSheetEntryFormDefaultControl") = 1
            Else
                ViewData("TimeSheetEntryFormDefaultControl") = 2
            End If
        End If

        Return View(optionCategory)
    End Function

    '
    ' GET: /Utilities/SystemOption/General
    <HttpGet>
    Function General() As ActionResult
        ' Loads every option into ViewData for the General view directly, without registering the
        ' validations that OptionData adds.
        ViewData("UserName") = CAREDataRepository.Username
        Dim SystemOptions As List(Of SystemOption) = CAREDataRepository.SystemOptions
        For Each SystemOption As SystemOption In SystemOptions

            ViewData(SystemOption.Name) = SystemOption.Value
        Next
        Return View()
    End Function

    '
    ' GET: /Utilities/SystemOption/Validation
    <HttpGet>
    Function Validation() As ActionResult
        ' Same loading as General, for the Validation view.
        ViewData("UserName") = CAREDataRepository.Username
        Dim SystemOptions As List(Of SystemOption) = CAREDataRepository.SystemOptions
        For Each SystemOption As SystemOption In SystemOptions

            ViewData(SystemOption.Name) = SystemOption.Value
        Next
        Return View()
    End Function


    '
    ' POST: /Utilities/SystemOption/UpdateOptions
    <HttpPost>
    Function UpdateOptions(form As FormCollection) As ActionResult

        ' Names the view to return to after saving, and also selects the category-specific
        ' conversions below.
        Dim SystemOptionsCategory As String = form("OptionCategory")

        If SystemOptionsCategory = "MiscFormat" Then
            ' Turns the screen's choice back into the stored control name: 1 stores
            ' txtTimeSheetID, while any other value or a missing field stores txtChildID.
            If form("TimeSheetEntryFormDefaultControl") IsNot Nothing And form("TimeSheetEntryFormDefaultControl") = 1 Then
                form("TimeSheetEntryFormDefaultControl") = "txtTimeSheetID"
            Else
                form("TimeSheetEntryFormDefaultControl") = "txtChildID"
            End If

        End If
        If SystemOptionsCategory = "Calculation" Then
            If form("SiblingDiscountPercentage") IsNot Nothing Then
                ' The screen shows a whole percentage but the option stores a fraction, e.g. 15 is
                ' saved as 0.15. A non-numeric value makes CDec throw here, before any field is
                ' saved.
                form("SiblingDiscountPercentage") = CDec(form("SiblingDiscountPercentage")) / 100
            End If
        End If
        ' Each posted key is handed to Update as an option name, one save per key.
        For Each formKey In form.Keys
            If formKey = "ATSAdminPassword" Then
                ' The posted password is compared with the stored value and encoded only when it
                ' differs. Posting the stored value back unchanged therefore does not encode it a
                ' second time.
                Dim OldValue = CAREDataRepository.SystemOptions().Where(Function(o) (o.Name = formKey)).First.Value.ToString
                If OldValue <> form.Item(formKey) Then
                    Update(formKey, Global.CAREWeb.Utilities.StrEncode(form.Item(formKey), 1, 1, True))
                End If
            Else
                Update(formKey, form.Item(formKey))
            End If

        Next

        ' Shows the same category again, with values read back from the repository after the
        ' saves.
        Return OptionData(SystemOptionsCategory)

    End Function


    '
    ' POST: /Utilities/SystemOption/Update
    <HttpPost>
    Function Update(name As String, value As Object) As Boolean

        ' Saves one option by name. It returns True on success, or False after the error has gone
        ' to ProcessValidationErrors or ProcessSystemError. Checkbox values arrive as true, false
        ' or true,false, the last being the checked box plus its hidden field. Both the stored and
        ' the new value are reduced to 1 or 0 so the change check compares like with like. For
        ' example, stored true and posted true,false both give 1, so nothing is audited.
        Dim SystemOptions As New SystemOption
        SystemOptionRepository.CustomPropertiesValidations.GetCustomProperties("ChildGeneralInformationForm", False)

        Dim ClientSideValidations = New List(Of ModelValidation.ValidationBase)
        ClientSideValidations.AddRange(SystemOptionRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations") = ClientSideValidations
        Dim OldValue
        Try

            SystemOptions = SystemOptionRepository.Find(name)
            If SystemOptions.Value = "true" Or SystemOptions.Value = "true,false" Then
                OldValue = 1
            ElseIf SystemOptions.Value = "false" Or SystemOptions.Value = "false,false" Then
                OldValue = 0
            Else
                OldValue = SystemOptions.Value
            End If

        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, SystemOptionRepository)
            Return False
        Catch ex As Exception
            ProcessSystemError(ex)
            Return False
        End Try

        Try

            If (value = "true" Or value = "true,false") Then
                SystemOptions.Value = 1
            ElseIf value = "false" Or (value = "false,false") Then
                SystemOptions.Value = 0
            Else
                SystemOptions.Value = value
            End If

            ' The save happens before the comparison, so an unchanged value is still written, just
            ' not audited.
            SystemOptionRepository.Update(SystemOptions)

            ' Only a real change is audited along with its old value; a changed ProjectionStop
            ' also triggers CopyFedsHolidays on the holiday repository.
            If (OldValue <> SystemOptions.Value) Then

                SystemOptionRepository.AuditUpdate(SystemOptions, OldValue)

                If SystemOptions.Name = "ProjectionStop" Then
                    CAREDataRepository.HolidayRepository.CopyFedsHolidays()
                End If

            End If

            ' The notice is set on each successful save, so a multi-field post leaves the same
            ' message.
            TempData("notice") = "The option was successfully updated!"

            Return True

        Catch ex As ModelValidationException
            ProcessValidationErrors(ex, SystemOptionRepository)
            Return False
        Catch ex As Exception
            ProcessSystemError(ex)
            Return False
        End Try
    End Function

    Public Function GetCaseNumberInputMaskSysOpt() As JsonResult
        ' Returns the case number input mask option as JSON under result; AllowGet lets a plain
        ' GET request read it.
        Return Json(New With {.result = SystemOptionRepository.GetCaseNumberInputMaskSysOpt}, JsonRequestBehavior.AllowGet)
    End Function


End Class

''' <summary>
''' Runs every registered rule against the given form data and returns ValidatorBase's IsValid,
''' which any failing rule sets to False. All rules run even after one fails, so each one gets its
''' turn.
''' </summary>
Public Class CriteriaValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Object)

    Public FormData As Object

    Public Sub New()
        Validations = New List(Of ValidationBase)
    End Sub

    Public Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate

        Me.FormData = FormData

        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.FormData) Then
                IsValid = False
            End If
        Next

        Return IsValid

    End Function

End Class
End Namespace
