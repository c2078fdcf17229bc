' Serves the list and entry screens for a provider's ATS login records. Before each action,
' OnActionExecuting finds the provider id and builds the login repository for it, then registers
' that repository and its validator with the base listing controller. BindModel copies only the
' listed form fields onto the record and encodes a newly entered password. Add gathers the
' client-side rules and a blank record for the entry form.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation


Namespace CAREWeb.Areas.CaseManagement.Controllers
    Public Class ProviderATSLoginController
        Inherits EntityListController(Of ProviderATSLogin) 'Listing Controller

        Dim ProviderATSLoginRepository As ProviderATSLoginRepository

        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            CAREDataRepository = New CAREDataRepository(Me._CAREContext, User.Identity.Name)

            ' The sources are tried in turn, and the first non-zero value is kept: route id, query
            ' id, query parentid, then route parentid. A missing value converts to 0, so the next
            ' source is tried. For example, with no route id and ?parentid=42, the provider id
            ' becomes 42.
            Dim ProviderID As Integer = filterContext.RouteData.Values.Item("id")

            If ProviderID = 0 Then ProviderID = filterContext.HttpContext.Request.QueryString("id")
            If ProviderID = 0 Then ProviderID = filterContext.HttpContext.Request.QueryString("parentid")
            If ProviderID = 0 Then ProviderID = filterContext.RouteData.Values.Item("parentid")

            ProviderATSLoginRepository = CAREDataRepository.ProviderATSLoginRepository(ProviderID)

            ' The repository, validator and messages are all in place before
            ' MyBase.OnActionExecuting is called.
            SetPrimaryRepository(ProviderATSLoginRepository)
            CustomPropertyObjectName = "ProviderATSLoginForm"
            AddValidator(ProviderATSLoginRepository.ATSLoginValidator)

            CreateSuccessMessage = "The login record was successfully created."
            DeleteSuccessMessage = "The login record was successfully deleted."
            UpdateSuccessMessage = "The login record was successfully updated."
            MyBase.OnActionExecuting(filterContext)

        End Sub


        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object
            Dim editRecord As ProviderATSLogin = CType(entityRecord, ProviderATSLogin)
            ' TryUpdateModel binds only these names from the form and ignores any other posted
            ' field.
            PropertyList.Add("ProviderID")
            PropertyList.Add("Login")
            PropertyList.Add("Password")
            PropertyList.Add("FirstName")
            PropertyList.Add("LastName")
            ' The stored password is captured before binding so a change can be detected. Len of
            ' Nothing is 0, so a missing password becomes "".
            Dim previousPWD As String = IIf(Len(editRecord.Password) > 0, editRecord.Password, "")
            'Password encryption
            If TryUpdateModel(Of ProviderATSLogin)(editRecord, PropertyList.ToArray, form.ToValueProvider) Then
                ' Only a non-empty value that differs from the prior one is encoded, so posting
                ' back the stored value does not encode it a second time.
                If Len(editRecord.Password) > 0 And editRecord.Password <> previousPWD Then
                    editRecord.Password = Global.CAREWeb.Utilities.StrEncode(editRecord.Password, 1, 1, True)
                End If
                Return editRecord
            Else
                Return entityRecord
            End If
        End Function

        <HttpGet()>
        Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult
            'Load  custom properties to DB table 'CustomProperties and in Model Layer - RecordBaseProperty
            ProviderATSLoginRepository.CustomPropertiesValidations.GetCustomProperties(CustomPropertyObjectName, True)


            ' The login validator's rules and the custom-property rules are merged into one list
            ' that the view reads from ViewData.
            Dim _validationList As New List(Of ValidationBase)
            _validationList.AddRange(ProviderATSLoginRepository.ATSLoginValidator.ClientSideValidations)
            _validationList.AddRange(ProviderATSLoginRepository.CustomPropertiesValidations.ClientSideValidations)

            ViewData("ClientSideValidations") = _validationList
            'custom validation end


            'ProviderATSLogin model is available now in ProviderATSLoginRepository
            ViewData("parentId") = parentId
            Dim newModel As ProviderATSLogin

            ' If building the blank record raises validation errors, they are recorded for display
            ' and the security validations are cancelled. The record is then built again so the
            ' form still opens.
            Try
                newModel = RepositoryInterface.[New]()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, PrimaryRepository)
                PrimaryRepository.SecurityValidations.CancelValidation = True
                newModel = RepositoryInterface.[New]()
            End Try
            Return View(newModel)
        End Function

    End Class
End Namespace
