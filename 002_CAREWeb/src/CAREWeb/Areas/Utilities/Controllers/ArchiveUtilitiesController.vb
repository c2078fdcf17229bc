' Serves the archive utility page and runs two archive stored procedures. OnActionExecuting builds
' a data repository from the context and the signed-in user name before any action runs, registers
' it as the primary repository and puts its user name in ViewData. Index adds two date rules to
' the validator made in the constructor and hands their client-side form to the view.
' ArchiveFamilyFee and ArchiveVouchers each pack their arguments into SQL parameters and run a
' procedure through DatabaseUtilities, returning nothing to the caller. The nested
' CriteriaValidator holds the rule list that Index fills.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.UtilitiesArea.Controllers
    Public Class ArchiveUtilitiesController
        Inherits SecureController

        Public CAREDataRepository As CAREDataRepository
        Public Validator As CriteriaValidator

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            SetPrimaryRepository(CAREDataRepository)

            ViewData("UserName") = CAREDataRepository.Username
        End Sub

        Function Index() As ActionResult
            ' The rules go into a list owned by this controller instance, so a second Index call
            ' on the same instance would add both rules again.
            Validator.Validations.Add(New ValidateDate("ArchievedDate", "A valid Archive Date is required."))
            Validator.Validations.Add(New ValidateDate("VoucherArchievedDate", "A valid Voucher Archive Date is required."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            Return View()
        End Function

        Public Sub New()
            Validator = New CriteriaValidator
        End Sub

        Sub ArchiveFamilyFee(ByVal DivisionID As Integer, ByVal InvoiceDate As DateTime)

            Dim sqlParameters As New List(Of Data.SqlClient.SqlParameter)
            Dim du As New DatabaseUtilities

            sqlParameters.Add(New Data.SqlClient.SqlParameter("@criDivisionID", DivisionID))
            sqlParameters.Add(New Data.SqlClient.SqlParameter("@criInvoiceDate", InvoiceDate))
            du.ExecuteProcedure("sarcFamilyFees", sqlParameters.ToArray())
        End Sub

        ''' <summary>
        ''' Exported goes to the procedure as a Byte value, unchanged, next to the division and the
        ''' archive date.
        ''' </summary>
        Sub ArchiveVouchers(ByVal DivisionID As Integer, ByVal VoucherArchievedDate As DateTime, ByVal Exported As Byte)

            Dim sqlParameters As New List(Of Data.SqlClient.SqlParameter)
            Dim du As New DatabaseUtilities

            sqlParameters.Add(New Data.SqlClient.SqlParameter("@criDivisionID", DivisionID))
            sqlParameters.Add(New Data.SqlClient.SqlParameter("@criArchiveDate", VoucherArchievedDate))
            sqlParameters.Add(New Data.SqlClient.SqlParameter("@criExported", Exported))
            du.ExecuteProcedure("sarcVoucherHistory", sqlParameters.ToArray())
        End Sub

        ''' <summary>
        ''' Validate only ever clears IsValid and never sets it back to True, so its result also
        ''' carries any failure from an earlier call on the same instance.
        ''' </summary>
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
                    ' There is no early exit: every rule runs even after one has failed.
                    If Not v.Validate(Me.FormData) Then IsValid = False
                Next

                Return IsValid
            End Function
        End Class


    End Class
End Namespace
