' Two report controllers follow one pattern. OnActionExecuting sets the object name, the security
' information and the form validators before every action, Index checks report rights, and
' DisplayReport turns the posted criteria into stored-procedure parameters and hands them to
' Preview for screen or Excel output. The payment alert report also offers Criteria, which is
' opened for a given child and provider. The waived delinquent fee report filters by division,
' family, child, provider, service dates and the waived-fee flag.
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models.ViewModels
Imports GrapeCity.ActiveReports.Core.Document

Namespace CAREWeb.Areas.Reports.Controllers

	Public Class ProviderPaymentAlertRMRReportController
		Inherits ReportController

		''' <summary>
		''' Checks both dates and their order, so a stop date before the start date is rejected.
		''' </summary>
		Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
			MyBase.OnActionExecuting(filterContext)
			Me.ObjectName = "ProviderLogForm"

			SetSecurityInformation()

			Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
			Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
			Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))

			ViewData("ClientSideValidations") = Validator.ClientSideValidations()

		End Sub

		''' <summary>
		''' If the report rights check fails, the Error view is shown with the exception's message.
		''' </summary>
		Function Index() As ActionResult
			Try
				'If user has access, they can view reports. If not, they can't view *any* report.
				Me.CAREDataRepository.CheckSecurityRightsReport()
			Catch ex As ModelValidationException
				ProcessValidationErrors(ex, Me.CAREDataRepository)
				DisplayNotice(ex.Message)
				Return View("Error")
			End Try

			Return View()

		End Function

		''' <summary>
		''' Uses the general CheckSecurityRights rather than the report check, then exposes the
		''' provider and child IDs to the criteria view through ViewData.
		''' </summary>
		Function Criteria(ChildID As Integer, ProviderId As Integer) As ActionResult
			Try
				Me.CAREDataRepository.CheckSecurityRights()
			Catch ex As ModelValidationException
				ProcessValidationErrors(ex, Me.CAREDataRepository)
				DisplayNotice(ex.Message)
				Return View("Error")
			End Try
			ViewData("ProviderID") = ProviderId
			ViewData("ChildID") = ChildID

			Return View()
		End Function

		''' <summary>
		''' The IDs use 0 and the dates use DBNull.Value as their DefaultIfEmpty fallback values,
		''' each after FixDataType converts the posted text.
		''' </summary>
		Function DisplayReport(form As FormCollection) As ActionResult
			Dim Parameters As New List(Of SqlParameter)
			Parameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
			Parameters.Add(New SqlParameter("@crichildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
			Parameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
			Parameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))


			' This report has no extra report parameters, but an empty array is still assigned.
			Dim addParams As List(Of SqlParameter) = New List(Of SqlParameter)()

			Me.Report = New ProviderPaymentAlertRMRReport
			Me.CriteriaData = form
			Me.StoredProcedureName = "srptProviderPaymentAlertRMR"
			Me.Parameters = Parameters.ToArray()
			Me.AdditionalParameters = addParams.ToArray()
			Me.FileName = "ProviderPaymentAlertRMRReport"

			If form("isExcelExport") IsNot Nothing Then
				Dim formType As String() = form("isExcelExport").ToString().Split(CType(",", Char()))
				' Every Excel export of this report passes True as the last Preview argument,
				' whatever the first token of isExcelExport is.
				Return Preview(True, formType(0), True)
			Else
				Return Preview(False, 0, False)
			End If
		End Function

	End Class

	''' <summary>
	''' This report is used for getting the waived delinquent fee report
	''' </summary>
	Public Class ProviderPaymentWaivedDelinquentFeeReportController
		Inherits ReportController

		''' <summary>
		''' Requires a division to be chosen, whole-number family, child and provider IDs, and a
		''' service date range whose stop date is not before its start date.
		''' </summary>
		Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
			MyBase.OnActionExecuting(filterContext)
			Me.ObjectName = "ProviderPaymentWaivedDelinquentFeeReport"

			SetSecurityInformation()

			Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
			Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
			Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
			Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
			Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The service stop date must be on or after the service start date."))
			Validator.Validations.Add(New ValidateDate("StartDate", "A valid service start date is required."))
			Validator.Validations.Add(New ValidateDate("StopDate", "A valid service stop date is required."))

			ViewData("ClientSideValidations") = Validator.ClientSideValidations()
		End Sub

		Function Index() As ActionResult
			Try
				'If user has access, they can view reports. If not, they can't view *any* report.
				Me.CAREDataRepository.CheckSecurityRightsReport()
			Catch ex As ModelValidationException
				ProcessValidationErrors(ex, Me.CAREDataRepository)
				DisplayNotice(ex.Message)
				Return View("Error")
			End Try

			Return View()

		End Function

		Function DisplayReport(form As FormCollection) As ActionResult
			Dim Parameters As New List(Of SqlParameter)
			Parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
			Parameters.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
			Parameters.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
			Parameters.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
			Parameters.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
			Parameters.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
			' Unlike the other criteria, the waived-fee flag skips FixDataType and has 0 as its
			' DefaultIfEmpty fallback.
			Parameters.Add(New SqlParameter("@criWaivedDelinquentFee", DefaultIfEmpty(form("WaivedDelinquentFee"), 0)))

			Me.Report = New ProviderPaymentWaivedDelinquentFeeReport
			Me.CriteriaData = form
			Me.StoredProcedureName = "srptProviderPaymentWaivedDelinquentFee"
			Me.Parameters = Parameters.ToArray()
			Me.FileName = "ProviderPaymentWaivedDelinquentFeeReport"

			If form("isExcelExport") IsNot Nothing Then
				Dim formType As String() = form("isExcelExport").ToString().Split(CType(",", Char()))

				' The first isExcelExport token is compared numerically: 1 gives Preview a final
				' True, and 2 gives a final False.
				If formType(0) = (1.0) Then
					Return Preview(True, formType(0), True)
				ElseIf formType(0) = (2.0) Then
					Return Preview(True, formType(0), False)
				End If
			Else
				Return Preview(False, 0, False)
			End If
		End Function
	End Class

End Namespace
