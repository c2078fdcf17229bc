' Collects criteria for the provider count report and hands them to the shared ReportController
' pipeline. Before each action, OnActionExecuting sets the object name and security context,
' registers validation rules, and puts their client-side form in ViewData for the view. Index
' checks report rights and shows either the criteria form or the Error view. DisplayReport turns
' the posted form into stored-procedure parameters, fills the base-class report settings, and ends
' in a Preview call whose arguments depend on the isExcelExport field.
#Region " Imports "

Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

#End Region

Namespace CAREWeb.Areas.Reports.Controllers
	''' <summary>
	'''     Controller for the Provider Count Report
	''' </summary>
	Public Class ProviderCountReportController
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
			ObjectName = "ProviderCountReport"
			' Runs only after ObjectName is assigned, so it works with this report's object name
			' in place.
			SetSecurityInformation()

			' Only ProviderID gets a numeric check here; ProviderTypeID and ProviderStatusID are
			' also sent as integers but have no rule.
			Validator.Validations.Add(New ValidateNumeric("ProviderID", "The provider Id requires a numeric value."))
			Validator.Validations.Add(New ValidateDate("EffectiveStartDate", "A valid effective start date is required."))
			Validator.Validations.Add(New ValidateDate("EffectiveStopDate", "A valid effective stop date is required."))

			Validator.Validations.Add(New ValidateDate("ProviderStatusStartDate", "A valid status start date is required."))
			Validator.Validations.Add(New ValidateDate("ProviderStatusStopDate", "A valid status stop date is required."))

			' Each range rule compares a start field with its stop field, so a stop date before
			' its start date is rejected even when both dates are valid on their own.
			Validator.Validations.Add(New ValidateDateRange("ProviderStatusStartDate", "ProviderStatusStopDate", "The status stop date cannot occur before the status start date."))
			Validator.Validations.Add(New ValidateDateRange("EffectiveStartDate", "EffectiveStopDate", "The effective stop date cannot occur before the effective start date."))

			' Built after every rule above is added, so the client-side output covers all of them.
			ViewData("ClientSideValidations") = Validator.ClientSideValidations()

		End Sub

		''' <summary>
		'''     Provider Count Report index screen
		''' </summary>
		''' <returns></returns>
		Function Index() As ActionResult
			' A ModelValidationException raised in this block sends the user to the Error view,
			' with the exception message shown as a notice.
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
				New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), Utilities.DataTypes.Integer), 0)),
				New SqlParameter("@criProviderTypeID", DefaultIfEmpty(FixDataType(form("ProviderTypeID"), Utilities.DataTypes.Integer), 0)),
				New SqlParameter("@criZipCodeFrom", ReplaceValue(FixDataType(form("ZipCodeStart"), Utilities.DataTypes.String), "", DBNull.Value)),
				New SqlParameter("@criZipCodeTo", ReplaceValue(FixDataType(form("ZipCodeStop"), Utilities.DataTypes.String), "", DBNull.Value)),
				New SqlParameter("@criScheduleEffectiveDateFrom", DefaultIfEmpty(FixDataType(form("EffectiveStartDate"), Utilities.DataTypes.Date), DBNull.Value)),
				New SqlParameter("@criScheduleEffectiveDateTo", DefaultIfEmpty(FixDataType(form("EffectiveStopDate"), Utilities.DataTypes.Date), DBNull.Value)),
				New SqlParameter("@criProviderStatusID", DefaultIfEmpty(FixDataType(form("ProviderStatusID"), Utilities.DataTypes.Integer), 0)),
				New SqlParameter("@criProviderStatusDateFrom", DefaultIfEmpty(FixDataType(form("ProviderStatusStartDate"), Utilities.DataTypes.Date), DBNull.Value)),
				New SqlParameter("@criProviderStatusDateTo", DefaultIfEmpty(FixDataType(form("ProviderStatusStopDate"), Utilities.DataTypes.Date), DBNull.Value)),
				New SqlParameter("@criProviderInactive", DefaultIfEmpty(FixDataType(form("ProviderInactive"), Utilities.DataTypes.Char), 2)),
				New SqlParameter("@criSortBy", DefaultIfEmpty(FixDataType(form("SortBy"), Utilities.DataTypes.Char), 4)),
				New SqlParameter("@criGroupBy", DefaultIfEmpty(FixDataType(form("GroupBy"), Utilities.DataTypes.Char), 4))
			}

			' These extra values carry the effective dates as raw posted text, not converted by
			' FixDataType, and their names have no @ prefix. The stored-procedure parameters above
			' use fallbacks of 0 for IDs, DBNull.Value for empty dates and zip codes, 2 for
			' ProviderInactive, and 4 for SortBy and GroupBy.
			Dim AdditionalParameters As New List(Of SqlParameter) From {
			   New SqlParameter("_StartDate", form("EffectiveStartDate")),
			   New SqlParameter("_StopDate", form("EffectiveStopDate"))
			}

			' Every report setting is assigned on the base class before Preview is called below.
			Report = New ProviderCountReport()
			CriteriaData = form
			StoredProcedureName = "srptProviderCount"
			Me.Parameters = Parameters.ToArray
			Me.AdditionalParameters = AdditionalParameters.ToArray
			FileName = "ProviderCountReport"

			Dim ExcelParams() As String
			' The first comma-separated part of isExcelExport picks the call. For example, "2,x"
			' yields "2" and Preview(True, "2", False), while "1" gives Preview(True, "1", True).
			' Without the field, Preview runs with no arguments.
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
