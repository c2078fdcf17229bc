' Runs database maintenance stored procedures from the utilities area. Each public Sub executes
' one procedure through a new DatabaseUtilities, and only UpdateFamilyFee passes a parameter.
' Index registers the effective-date rule and hands its client-side form to the view.
Imports System.Collections.Generic
Imports System.Web.Mvc
Imports CAREData
Imports System.Data.SqlClient
Imports CAREData.DatabaseUtilities
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Namespace CAREWeb.Areas.UtilitiesArea.Controllers
Public Class UpdateUtilitiesController
    Inherits SecureController

    Public CAREDataRepository As CAREDataRepository
    ''' <summary>
    ''' Inside this controller the name resolves to the nested CriteriaValidator declared below, not
    ''' the namespace-level one.
    ''' </summary>
    Public Validator As New CriteriaValidator

    Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        SetPrimaryRepository(CAREDataRepository)
    End Sub

    '
    ' GET: /Utilities/UpdateUtilities/
    Function Index() As ActionResult
        Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        Return View()
    End Function

    Public Sub UpdateFamilyFee(EffectiveDate As Date)
        Dim params As List(Of SqlParameter) = New List(Of SqlParameter)
        ' The date goes in as @criEffectiveDate, the only argument spUpdateFamilyFees receives
        ' here.
        params.Add(New SqlParameter("@criEffectiveDate", EffectiveDate))

        Dim Cmd As New DatabaseUtilities
        Cmd.ExecuteProcedure("spUpdateFamilyFees", params.ToArray)
    End Sub

    Public Sub UpdateIncludeInProjection()

        Dim Cmd As New DatabaseUtilities
        Cmd.ExecuteProcedure("spUpdateIncludeInProjection")

    End Sub

    Public Sub UpdateIndependanceContractor()

        Dim Cmd As New DatabaseUtilities
        Cmd.ExecuteProcedure("spUpdateIndependanceContractor_CARENet")

    End Sub

    ''' <summary>
    ''' Same rule-running logic as the namespace-level CriteriaValidator: every rule is checked, and
    ''' IsValid is returned.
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

End Class
End Namespace
