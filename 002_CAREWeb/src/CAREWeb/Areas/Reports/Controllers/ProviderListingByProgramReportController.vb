' Gathers contract dates and division and program choices for the provider listing by program
' report, and passes them through the shared ReportController pipeline. OnActionExecuting
' registers the date and list rules and publishes their client-side form in ViewData before any
' action runs. Index checks report rights. DisplayReport maps the posted form to parameters for
' srptProviderListingByProgram and finishes in Preview, with its arguments chosen by the
' isExcelExport field.
#Region " Imports "

Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

#End Region

Namespace CAREWeb.Areas.Reports.Controllers
	''' <summary>
	'''     Controller for the Provider Listing by Program Report
	''' </summary>
	Public Class ProviderListingByProgramReportController
		Inherits ReportController

#Region " Fields "

#End Region

#Region " Constructors "

		''' <summary>
		'''     Constructor
		''' </summary>
		Public Sub New()

		End Sub

#End Region

#Region " Controller Actions "

		''' <summary>
		'''     Prepare input form
		''' </summary>
		''' <param name="filterContext"></param>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            'good practice to call base class method
            MyBase.OnActionExecuting(filterContext)

            'set object name and security
            ObjectName = "ProviderListingByProgramReport"
            ' Follows the ObjectName assignment, so it runs with this report's object name already
            ' set.
            SetSecurityInformation()

            Validator.Validations.Add(New ValidateDate("StartDate", "You must enter a valid contract start date."))
            Validator.Validations.Add(New ValidateDate("StopDate", "You must enter a valid contract stop date."))

            ' Rejects a contract stop date that falls before the start date, on top of the
            ' single-date checks above.
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The contract stop date cannot occur earlier than the contract start date."))

            ' Division and program must both be chosen. ProgramGroupID has no rule and is given 0
            ' as its DefaultIfEmpty fallback.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("ProgramID", "You must select a program."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

		''' <summary>
		'''     Criteria screen for Provider Listing By Division/Program Report
		''' </summary>
		''' <returns></returns>
		Function Index() As ActionResult
			' A ModelValidationException from the rights check leads to processed errors, a notice
			' with its message, and the Error view.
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
		'''     Post the form
		''' </summary>
		''' <param name="form"></param>
		''' <returns></returns>
		<AcceptVerbs(HttpVerbs.Post)>
		Public Function DisplayReport(ByVal form As FormCollection) As ActionResult

			'parameters for the report
			Dim Parameters As New List(Of SqlParameter) From {
				New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), Utilities.DataTypes.Date), DBNull.Value)),
				New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), Utilities.DataTypes.Date), DBNull.Value)),
				New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), Utilities.DataTypes.Integer), 0)),
				New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), Utilities.DataTypes.Integer), 0)),
				New SqlParameter("@criProgramID", ReplaceValue(FixDataType(form("ProgramID"), Utilities.DataTypes.Integer), 0, DBNull.Value))
			}

			' No extra values are needed, so an empty array is assigned below. In the list above,
			' ProgramID goes through ReplaceValue with 0 mapped to DBNull.Value, while DivisionID
			' and ProgramGroupID fall back to 0.
			Dim AdditionalParameters As New List(Of SqlParameter)

			Report = New ProviderListingByProgramReport()
			CriteriaData = form
			StoredProcedureName = "srptProviderListingByProgram"
			Me.Parameters = Parameters.ToArray
			Me.AdditionalParameters = AdditionalParameters.ToArray
			FileName = "ProviderListingByProgramReport"

			Dim ExcelParams() As String
			' Only the first comma-separated part of isExcelExport is compared. "1" selects
			' Preview(True, "1", True) and "2" selects Preview(True, "2", False). Without the
			' field, Preview() is called.
			If form("isExcelExport") IsNot Nothing Then
				ExcelParams = form("isExcelExport").ToString().Split(","c)
				If ExcelParams(0) = 1 Then
					Return Preview(True, ExcelParams(0), True)
				ElseIf ExcelParams(0) = 2 Then
					Return Preview(True, ExcelParams(0), False)
				End If
			Else
				Return Preview()
			End If
		End Function

#End Region

	End Class
End Namespace
