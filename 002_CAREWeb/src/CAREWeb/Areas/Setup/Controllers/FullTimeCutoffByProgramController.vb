' Setup-area MVC controller for full-time cutoff settings kept per program, built on the generic
' EntityListController. Before every action, OnActionExecuting creates a per-request
' CAREDataRepository and a FullTimeCutoffByProgramRepository over its entities, and registers that
' repository and its validator with the base class. It also puts labels, list column widths, the
' user name and user agent into ViewData. BindModel binds a fixed whitelist of form fields,
' covering cutoff types plus hourly/daily and weekly/monthly part-time and full-time cutoffs for
' both provider payment and family fee. Index only renders the default view.
Imports CAREData
Imports CAREWeb.Helpers
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports System.Web

Namespace CAREWeb.Areas.Setup.Controllers
Public Class FullTimeCutoffByProgramController
    Inherits EntityListController(Of FullTimeCutoffByProgram)
    ' GET: Setup/FullTimeCutoffByProgram

#Region "Variables"
    Private FullTimeCutoffByProgramRepository As FullTimeCutoffByProgramRepository
#End Region

#Region "Private Functions"
    ''' <summary>
    ''' Rebuilds the repositories on every request for the current user. The base OnActionExecuting
    ''' is called only after the repository, validator, success messages and ViewData have been set,
    ''' so they are available to it and to the action.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        'Create the repository
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        FullTimeCutoffByProgramRepository = New FullTimeCutoffByProgramRepository(CAREDataRepository.Entities, User.Identity.Name)

        SetPrimaryRepository(FullTimeCutoffByProgramRepository)

        CustomPropertyObjectName = "SetupFullTimeCutoffByProgramForm"

        ' Add the individual validators
        AddValidator(FullTimeCutoffByProgramRepository.FullTimeCutoffByProgramValidator)

        ViewData("SetupItem") = "FullTimeCutoffByProgram"
        ViewData("SetupItemDisplay") = "Full-Time Cutoff by Program"
        ' Widths for the list columns, keyed by property name plus _Width. The 13 values add up to
        ' 97%: 7% for the action button, 10% each for EffectiveDate and ProgramID, and 7% for each
        ' of the ten cutoff columns.
        ViewData("ActionButton_Width") = "7%"
        ViewData("EffectiveDate_Width") = "10%"
        ViewData("ProgramID_Width") = "10%"
        ViewData("FTCutoffTypeProviderPayment_Width") = "7%"
        ViewData("HourlyDailyPTCutoffProviderPayment_Width") = "7%"
        ViewData("HourlyDailyFTCutoffProviderPayment_Width") = "7%"
        ViewData("WeeklyMonthlyPTCutoffProviderPayment_Width") = "7%"
        ViewData("WeeklyMonthlyFTCutoffProviderPayment_Width") = "7%"
        ViewData("FTCutoffTypeFamilyFee_Width") = "7%"
        ViewData("HourlyDailyPTCutoffFamilyFee_Width") = "7%"
        ViewData("HourlyDailyFTCutoffFamilyFee_Width") = "7%"
        ViewData("WeeklyMonthlyPTCutoffFamilyFee_Width") = "7%"
        ViewData("WeeklyMonthlyFTCutoffFamilyFee_Width") = "7%"


        ' Set the model
        ViewData("UserName") = User.Identity.Name
        CreateSuccessMessage = "The entry was successfully created."
        DeleteSuccessMessage = "The entry was successfully deleted."
        UpdateSuccessMessage = "The entry was successfully updated."

        ' Set the User Agent (used to determine browser type)
        ViewData("UserAgent") = Request.Headers("User-Agent")

        MyBase.OnActionExecuting(filterContext)
    End Sub
#End Region

#Region "List methods"

    ''' <summary>
    '''     Binds the form values to the record.
    ''' </summary>
    ''' <param name="entityRecord">The record values</param>
    ''' <param name="form">The form containing the record values</param>
    ''' <returns>The updated record</returns>
    ''' <remarks></remarks>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
        Dim typedEntity As FullTimeCutoffByProgram = CType(entityRecord, FullTimeCutoffByProgram)

        ' These twelve names are the only properties TryUpdateModel may set from the form. Any
        ' other posted field is ignored, so a new column needs an entry here as well as a width
        ' above.
        PropertyList.Add("EffectiveDate")
        PropertyList.Add("ProgramID")
        PropertyList.Add("FTCutoffTypeProviderPayment")
        PropertyList.Add("HourlyDailyPTCutoffProviderPayment")
        PropertyList.Add("HourlyDailyFTCutoffProviderPayment")
        PropertyList.Add("WeeklyMonthlyPTCutoffProviderPayment")
        PropertyList.Add("WeeklyMonthlyFTCutoffProviderPayment")
        PropertyList.Add("FTCutoffTypeFamilyFee")
        PropertyList.Add("HourlyDailyPTCutoffFamilyFee")
        PropertyList.Add("HourlyDailyFTCutoffFamilyFee")
        PropertyList.Add("WeeklyMonthlyPTCutoffFamilyFee")
        PropertyList.Add("WeeklyMonthlyFTCutoffFamilyFee")

        ' Either branch returns the same entity instance, since CType only casts the reference. A
        ' failed bind can leave some fields updated, with the validation errors recorded in
        ' ModelState.
        If TryUpdateModel(typedEntity, PropertyList.ToArray(), form.ToValueProvider()) Then
            Return typedEntity
        Else
            Return entityRecord
        End If

    End Function

    ' GET: Setup/FullTimeCutoffByProgram
    Function Index() As ActionResult
        Return View()
    End Function

#End Region


End Class
End Namespace
