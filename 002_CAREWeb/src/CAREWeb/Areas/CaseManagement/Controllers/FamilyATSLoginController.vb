' Serves the create, edit and delete screens for one family's ATS login records. OnActionExecuting
' builds a repository scoped to the family id from the route or query string. It registers that
' repository, its validator and the status messages with the base list controller. BindModel
' copies the allowed form fields onto a record and encodes any changed password or PIN. Add
' gathers client-side validation rules and a new record for the form.
Imports CAREWeb.NotificationService
Imports CAREWeb.CAREWeb.Areas.ATS.Controllers
Imports System.Web.Mvc
Imports CAREData
Imports System.Web.UI

Namespace CAREWeb.Areas.CaseManagement.Controllers

  Public Class FamilyATSLoginController
    Inherits EntityListController(Of FamilyATSLogin)

    Private FamilyATSLoginRepository As FamilyATSLoginRepository

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Runs before every action. Each setting is made before the base call, so the base controller
    ''' sees the family-scoped repository, the validator and the messages. A missing route parentId
    ''' converts to 0, which triggers the query-string fallback.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

      CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)

      'Get the parentId from the context
      Dim FamilyID As Integer = filterContext.RouteData.Values("parentId")
      If FamilyID = 0 Then
        FamilyID = filterContext.HttpContext.Request.QueryString("parentId")
      End If

      FamilyATSLoginRepository = CAREDataRepository.FamilyATSLoginRepository(FamilyID)

      SetPrimaryRepository(FamilyATSLoginRepository)

      ' Derive custom property object name from the prefix of the view being processed
      CustomPropertyObjectName = "FamilyATSLoginForm"

      AddValidator(FamilyATSLoginRepository.ATSLoginValidator)

      CreateSuccessMessage = "The login record was successfully created."
      DeleteSuccessMessage = "The login record was successfully deleted."
      UpdateSuccessMessage = "The login record was successfully updated."

      MyBase.OnActionExecuting(filterContext)

    End Sub

    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

      Dim FamilyATSLogin As FamilyATSLogin = entityRecord

      ' TryUpdateModel binds only these properties, and any other posted field is ignored.
      PropertyList.Add("FamilyID")
      PropertyList.Add("Login")
      PropertyList.Add("Password")
      PropertyList.Add("PinCode")
      PropertyList.Add("ConfirmImageID")
      PropertyList.Add("FirstName")
      PropertyList.Add("LastName")

      ' Len of Nothing is 0, so a record with no stored value compares against an empty string.
      ' Both values are captured before binding, so a change made by the form can be detected.
      Dim currentPassword As String = IIf(Len(FamilyATSLogin.Password) > 0, FamilyATSLogin.Password, "")
      Dim currentPIN As String = IIf(Len(FamilyATSLogin.PinCode) > 0, FamilyATSLogin.PinCode, "")

      If TryUpdateModel(FamilyATSLogin, PropertyList.ToArray, form.ToValueProvider) Then

        ' Only a new, non-empty value is encoded. A stored encoded value that is posted back
        ' unchanged equals currentPassword and stays as it is. A newly typed "abc" differs and
        ' passes through StrEncode, so a value is not encoded twice.
        If Len(FamilyATSLogin.Password) > 0 And (FamilyATSLogin.Password <> currentPassword) Then
          FamilyATSLogin.Password = StrEncode(FamilyATSLogin.Password, 1, 1, True)
        End If

        If Len(FamilyATSLogin.PinCode) > 0 And (FamilyATSLogin.PinCode <> currentPIN) Then
          FamilyATSLogin.PinCode = StrEncode(FamilyATSLogin.PinCode, 1, 1, True)
        End If

        Return FamilyATSLogin
      End If
      Return entityRecord
    End Function

    <HttpGet()>
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
      ' Load validation 
      FamilyATSLoginRepository.CustomPropertiesValidations.GetCustomProperties(CustomPropertyObjectName, True)

      ' Merges the client-side rules from the ATS login validator with the custom property
      ' validations loaded just above, and hands them to the view.
      Dim clientSideValidations = New List(Of ModelValidation.ValidationBase)
      clientSideValidations.AddRange(DirectCast(FamilyATSLoginRepository.ATSLoginValidator, ModelValidation.ValidatorBase).ClientSideValidations)
      clientSideValidations.AddRange(DirectCast(FamilyATSLoginRepository.CustomPropertiesValidations, ModelValidation.ValidatorBase).ClientSideValidations)
      ViewData("ClientSideValidations") = clientSideValidations
      ViewData("parentId") = parentId

      Dim entityRecord As FamilyATSLogin
      Try
        entityRecord = RepositoryInterface.[New]()

      Catch ex As ModelValidation.ModelValidationException

        ' If creating the record raises validation errors, they are recorded against the primary
        ' repository. Security validation is then cancelled and New is called again for the form's
        ' record.
        Dim baseException As Exception = ex
        ProcessValidationErrors(baseException, PrimaryRepository)
        ex = baseException
        PrimaryRepository.SecurityValidations.CancelValidation = True

        entityRecord = RepositoryInterface.[New]()

      End Try

      Return View(entityRecord)

    End Function

  End Class

End Namespace
