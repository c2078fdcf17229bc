' Sets up and serves the add screen for a family's eligibility records, reusing the shared
' list-controller workflow for everything else. Before each action, OnActionExecuting builds a
' per-request data repository for the signed-in user and scopes the eligibility repository to the
' parent family ID. It also registers the eligibility validator and the success messages the base
' actions show. BindModel limits which posted fields reach the entity. Add sends server and client
' validation rules to the view with a new blank record.
Imports CAREData
Imports System.Web.Mvc

Namespace CAREWeb.Areas.CaseManagement.Controllers
Public Class FamilyEligibilityController
    Inherits EntityListController(Of FamilyEligibility)

    Dim FamilyEligibilityRepository As FamilyEligibilityRepository

    ''' <summary>
    ''' Runs before every action, so the repository, validator and messages are ready before MyBase
    ''' hands control to the action itself.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

        ' A missing route value converts to 0, which triggers the query-string fallback below.
        Dim parentId As Integer = filterContext.RouteData.Values("parentId")

        If parentId = 0 Then
            parentId = filterContext.HttpContext.Request.QueryString("parentId")
        End If

        ' Every list, add and edit in this controller works inside the family ID resolved here.
        FamilyEligibilityRepository = CAREDataRepository.FamilyEligibilityRepository(parentId)
        SetPrimaryRepository(FamilyEligibilityRepository)

        CustomPropertyObjectName = "FamilyEligibilityForm"
        AddValidator(FamilyEligibilityRepository.EligibilityValidator)

        'Set our action messages
        CreateSuccessMessage = "The eligibility record was successfully created."
        DeleteSuccessMessage = "The eligibility record was successfully deleted."
        UpdateSuccessMessage = "The eligibility record was successfully updated."

        MyBase.OnActionExecuting(filterContext)

    End Sub


    ''' <summary>
    ''' Only the four whitelisted properties are copied from the form. Both branches return the same
    ''' instance, so a failed bind still returns the partly updated record, and the errors are left
    ''' in ModelState.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

        Dim FamilyEligibility As FamilyEligibility = entityRecord

        PropertyList.Add("FamilyID")
        PropertyList.Add("EligibilityID")
        PropertyList.Add("StartDate")
        PropertyList.Add("StopDate")

        Dim result As Object
        If TryUpdateModel(FamilyEligibility, PropertyList.ToArray, form.ToValueProvider()) Then
            result = FamilyEligibility
        Else
            result = entityRecord
        End If

        Return result

    End Function

    <HttpGet>
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult

        'Gets all custom properties that have a value
        FamilyEligibilityRepository.CustomPropertiesValidations.GetCustomProperties(CustomPropertyObjectName, True)

        'Generate client validation
        Dim validations As New List(Of CAREData.ModelValidation.ValidationBase)
        ' Combines the fixed eligibility rules with the custom-property rules loaded just above
        ' into one list for the view's client-side checks.
        validations.AddRange(FamilyEligibilityRepository.EligibilityValidator.ClientSideValidations)
        validations.AddRange(FamilyEligibilityRepository.CustomPropertiesValidations.ClientSideValidations)

        ViewData("ClientSideValidations") = validations
        ViewData("parentId") = parentId

        Dim record As FamilyEligibility
        ' If creating the blank record fails validation, the errors are recorded for display. The
        ' record is then rebuilt with security validation cancelled, so the form still opens.
        Try
            record = RepositoryInterface.[New]()
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            record = RepositoryInterface.[New]()
        End Try

        Return View(record)

    End Function


End Class
End Namespace
