' Lets a user create a batch of compliance tasks from form criteria. OnActionExecuting runs before
' every action: it builds the per-request repository, then adds six field rules to the validator
' made in the constructor and puts their client-side form in ViewData. CreateBatch maps posted
' fields to the parameters of one stored procedure, turning blank optional fields into 0 or
' DBNull. It adds the current user's ID from the repository and reports success as JSON.
Imports System.Web.Mvc
Imports CAREData
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
imports CAREData.ModelValidation.Validations


Namespace CAREWeb.Areas.UtilitiesArea.Controllers
Public Class ComplianceBatchController
    Inherits SecureController

    Public CAREDataRepository As CAREDataRepository
    Public Validator As CriteriaValidator

    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)

        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        SetPrimaryRepository(CAREDataRepository)

        ' Because this runs for every action, including CreateBatch, the rules and the ViewData
        ' entry are rebuilt on each request; DueDate and EffectiveDate each get both a not-empty
        ' rule and a date rule.
        Validator.Validations.Add(New ValidateNotEmpty("EffectiveDate", "You must enter a Term./Denied Date."))
        Validator.Validations.Add(New ValidateNotEmpty("DueDate", "You must enter an Due Date."))
        Validator.Validations.Add(New ValidateDate("DueDate", "You must  a valid Due Date."))
        Validator.Validations.Add(New ValidateDate("EffectiveDate", "You must a valid Effective Date."))
        Validator.Validations.Add(New ValidateDate("ScheduleDateFrom", "The beginning Schedule Efffective Date must be a valid date."))
        Validator.Validations.Add(New ValidateDate("ScheduleDateTo", "The ending Schedule Efffective Date must be a valid date."))

        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub

    Function Index() As ActionResult
        Return View()
    End Function

    Public Sub New()
        Validator = New CriteriaValidator
    End Sub


    <AcceptVerbs(HttpVerbs.Post)>
    Function CreateBatch(form As FormCollection) As JsonResult

        Dim sqlParameters As New List(Of SqlParameter)
        Dim du As New DatabaseUtilities

        sqlParameters.Add(New SqlParameter("@criDivisionID", form("DivisionID")))
        sqlParameters.Add(New SqlParameter("@criComplianceTaskID", form("ComplianceTaskID")))
        ' A blank ComplianceTypeID becomes 0, not NULL, unlike the other optional fields here,
        ' which become DBNull.
        sqlParameters.Add(New SqlParameter("@criComplianceTypeID", Global.CAREWeb.Utilities.DefaultIfEmpty(form("ComplianceTypeID"), 0)))
        sqlParameters.Add(New SqlParameter("@criSpecialistID", Global.CAREWeb.Utilities.DefaultIfEmpty(form("SpecialistID"), DBNull.Value)))
        ' DueDate, TermDenied, EffectiveDate and SpecialistAssignedID do not go through
        ' DefaultIfEmpty; they are passed as the posted strings, with no conversion.
        sqlParameters.Add(New SqlParameter("@criDueDate", form("DueDate")))
        sqlParameters.Add(New SqlParameter("@criTermDenied", form("TermDenied")))
        sqlParameters.Add(New SqlParameter("@criEffectiveDate", form("EffectiveDate")))
        sqlParameters.Add(New SqlParameter("@criScheduleDateFrom", Global.CAREWeb.Utilities.DefaultIfEmpty(form("ScheduleDateFrom"), DBNull.Value)))
        sqlParameters.Add(New SqlParameter("@criScheduleDateTo", Global.CAREWeb.Utilities.DefaultIfEmpty(form("ScheduleDateTo"), DBNull.Value)))
        sqlParameters.Add(New SqlParameter("@criProviderID", Global.CAREWeb.Utilities.DefaultIfEmpty(form("ProviderID"), DBNull.Value)))
        sqlParameters.Add(New SqlParameter("@criProviderTypeID", Global.CAREWeb.Utilities.DefaultIfEmpty(form("ProviderTypeID"), DBNull.Value)))
        sqlParameters.Add(New SqlParameter("@criSpecialistAssignedID", form("SpecialistAssignedID")))
        ' The user ID comes from the repository built in OnActionExecuting, so this depends on
        ' that hook having run first.
        sqlParameters.Add(New SqlParameter("@criUserID", CAREDataRepository.UserID))

        du.ExecuteProcedure("spComplianceTaskBatch_CARENet", sqlParameters.ToArray)

        ' The JSON says true whenever the procedure returns; an exception from it escapes this
        ' method instead of producing a false result.
        Return Json(New With {.result = True})
    End Function

    Public Class CriteriaValidator
        Inherits ValidatorBase
        Implements ICustomEntityValidator(Of Object)

        Public FormData As Object

        Public Sub New()
            MyBase.New()

            Validations = New List(Of ValidationBase)
        End Sub

        Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate

            Me.FormData = FormData

            For Each v In Validations
                If Not v.Validate(Me.FormData) Then IsValid = False
            Next

            Return IsValid
        End Function
    End Class
    End Class
End Namespace
