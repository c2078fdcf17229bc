' Serves the provider log notes report through two screens: a criteria screen that can be tied to
' one provider, and a post that runs srptProviderLogNotes through the shared ReportController
' pipeline. OnActionExecuting sets the object name and security context and registers start and
' stop date rules before every action. Index and Criteria each check rights first and fall back to
' the Error view on a ModelValidationException. DisplayReport fills the base-class report settings
' and ends in Preview.
#Region " Imports "

Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

#End Region

Namespace CAREWeb.Areas.Reports.Controllers

	''' <summary>
	'''     Controller for the Provider Log Notes Report
	''' </summary>
	Public Class ProviderLogNotesReportController
		Inherits ReportController

#Region "Constructors"

		''' <summary>
		'''     Constructor
		''' </summary>
		Public Sub New()

		End Sub

#End Region

#Region "Control Actions"

		''' <summary>
		'''     Prepare input form
		''' </summary>
		''' <param name="filterContext"></param>
		Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
			'good practice to call base class method
			MyBase.OnActionExecuting(filterContext)

			'set object name and security
			ObjectName = "ProviderLogForm"
			' Runs after ObjectName is set to ProviderLogForm, a name that differs from this
			' controller's report name.
			SetSecurityInformation()

			Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
			Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

			ViewData("ClientSideValidations") = Validator.ClientSideValidations()

		End Sub

		''' <summary>
		'''     Provider Log Notes Report index screen
		''' </summary>
		''' <returns></returns>
		Function Index() As ActionResult
			Try
                'check security
                CAREDataRepository.CheckSecurityRightsReport()
                Return View()

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)

                Dim Notice As String = ex.Message
                DisplayNotice(Notice)

                Return View("Error")

            End Try

        End Function

        ''' <summary>
        ''' Uses CheckSecurityRights rather than the report-specific check in Index. The id may be
        ''' absent, in which case ViewData("ProviderID") holds Nothing for the view.
        ''' </summary>
        Public Function Criteria(ByVal id As Integer?) As ActionResult
            Try
                CAREDataRepository.CheckSecurityRights()
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)

                Dim Notice As String = ex.Message
                DisplayNotice(Notice)

                Return View("Error")
            End Try

            ' Reached only when the rights check succeeds, since the Catch block returns the Error
            ' view.
            ViewData("ProviderID") = id
            Return View()

        End Function

        ''' <summary>
        '''     Run report
        ''' </summary>
        ''' <param name="form"></param>
        ''' <returns></returns>
        <AcceptVerbs(HttpVerbs.Post)>
        Public Function DisplayReport(ByVal form As FormCollection) As ActionResult

            'parameters for the report
            Dim Parameters As New List(Of SqlParameter) From {
                {New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), Utilities.DataTypes.Integer), 0))},
                {New SqlParameter("@criLogStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), Utilities.DataTypes.Date), DBNull.Value))},
                {New SqlParameter("@criLogStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), Utilities.DataTypes.Date), DBNull.Value))}
            }

            ' The parameter list above adds each SqlParameter through a one-item initializer
            ' group, which works the same as listing them directly. ProviderID is given 0 as its
            ' fallback and empty dates get DBNull.Value. No extra parameters are needed.
            Dim AdditionalParameters As New List(Of SqlParameter)

            'setup the report definition
            Report = New ProviderLogNotesReport()
            CriteriaData = form
            StoredProcedureName = "srptProviderLogNotes"
            Me.Parameters = Parameters.ToArray
            Me.AdditionalParameters = AdditionalParameters.ToArray
            FileName = "ProviderLogNotesReport"

            Dim ExcelParams() As String
            ' Any posted isExcelExport value leads to Preview(True, first part, True), without
            ' checking whether that part is 1 or 2. For example, "2,x" still passes "2" with True.
            If form("isExcelExport") IsNot Nothing Then
                ExcelParams = form("isExcelExport").ToString().Split(","c)
                Return Preview(True, ExcelParams(0), True)
            Else
                Return Preview()
            End If
        End Function

#End Region

    End Class
End Namespace
