' Serves the CCB18 report. Before every action, OnActionExecuting sets the object name, the header
' repository, the security information and the form validators. DisplayReport and
' DisplayDetailReport turn the posted form into stored-procedure parameters, set the inherited
' report properties and hand off to Preview for screen or Excel output. Both use SetCriteria for
' the shared month range, division and program group. ModifyHeader and SaveHeader load, create and
' store one header record keyed by division ID, and UpdateHeaderInformation limits which posted
' fields reach that record.
Imports System.Data.SqlClient
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports CAREWeb.CAREWeb.Areas.Reports.Models.ViewModels

Namespace CAREWeb.Areas.Reports.Controllers
	Public Class CCB18ReportController
		Inherits ReportController

		Private HeaderRepository As CCB18ReportHeaderRepository

		''' <summary>
		''' Runs before every action in this controller, so each one starts with these five form
		''' rules and their client-side form stored in ViewData.
		''' </summary>
		Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
			MyBase.OnActionExecuting(filterContext)
			Me.ObjectName = "CCB18Report"
			Me.HeaderRepository = Me.CAREDataRepository.CCB18ReportHeaderRepository()

			SetSecurityInformation()

			Validator.Validations.Add(New ValidateDate("DateSubmitted", "A valid date is required."))
			Validator.Validations.Add(New ValidatePhone("PhoneNumber", "You must enter a valid phone number."))
			Validator.Validations.Add(New ValidateEmail("EMail", "You must enter a valid Email Address."))
			Validator.Validations.Add(New ValidatePhone("SupervisorPhoneNumber", "You must enter a valid phone number."))
			Validator.Validations.Add(New ValidateEmail("SupervisorEMail", "You must enter a valid Email Address."))

			ViewData("ClientSideValidations") = Validator.ClientSideValidations()
		End Sub

        ''' <summary>
        ''' A ModelValidationException from the rights check means the user has no report access, so
        ''' its errors and message are recorded and the Error view is shown instead of the criteria
        ''' page.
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


        Function DisplayReport(form As FormCollection) As ActionResult

            Me.Report = New CCB18Report

            Dim Parameters1 As New List(Of SqlParameter)
            Parameters1.Add(New SqlParameter("_CountyName", CType(form("CountyName"), String)))
            Parameters1.Add(New SqlParameter("_Version", CType(form("Version"), String)))
            Parameters1.Add(New SqlParameter("_Year", CType(form("Year"), String)))
            ' Month arrives as a number and is sent as its full month name, so Month=3 becomes
            ' March under an English culture.
            Parameters1.Add(New SqlParameter("_Month", MonthName(CType(form("Month"), Integer), False)))
            Parameters1.Add(New SqlParameter("_DateSubmitted", CType(form("DateSubmitted"), String)))

            Me.CriteriaData = form
            Me.StoredProcedureName = "srptCCB18"
            Me.Timeout = 5000
            Me.RunOnReportServer = True
            Me.Parameters = SetCriteria(form).ToArray
            Me.AdditionalParameters = Parameters1.ToArray()
            Me.FileName = "srptCCB18"


            If form("isExcelExport") IsNot Nothing Then
                ' Only the first comma-separated token counts, and VB compares it numerically with
                ' 1.0 and 2.0. So "1,1" takes the first branch, with True as the last Preview
                ' argument, and "2" takes the second, with False.
                Dim formType As String() = form("isExcelExport").ToString().Split(CType(",", Char()))
                If formType(0) = (1.0) Then
                    Return Preview(True, formType(0), True)
                ElseIf formType(0) = (2.0) Then
                    Return Preview(True, formType(0), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function

		''' <summary>
		''' Both report actions use these four criteria. Month=2 gives a start date of the first of
		''' February in the posted year, and the stop date is derived from that same date through
		''' LastDayOfMonth. Division and program group pass through FixDataType with 0 as the
		''' DefaultIfEmpty fallback.
		''' </summary>
		Function SetCriteria(form As FormCollection) As List(Of SqlParameter)
			Dim Parameters As New List(Of SqlParameter)
			Parameters.Add(New SqlParameter("@criStartDate", DateSerial(CType(form("Year"), Integer), CType(form("Month"), Integer), 1)))
			Parameters.Add(New SqlParameter("@criStopDate", LastDayOfMonth(DateSerial(CType(form("Year"), Integer), CType(form("Month"), Integer), 1))))
			Parameters.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
			Parameters.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))

			Return Parameters

		End Function


		Function DisplayDetailReport(form As FormCollection) As ActionResult
			Dim Parameters As List(Of SqlParameter) = SetCriteria(form)

			Dim addParams As New List(Of SqlParameter)

			addParams.Add(New SqlParameter("_ShowCriteria", GetCheckboxValue(form("ischckShowCriteria"))))


			For Each key As Object In form.Keys
				' The prefix is 11 characters long, so a key of DetailCheck7 yields @criItem7. An
				' unticked box adds no parameter at all.
				If Left(key, 11) = "DetailCheck" Then
					If GetCheckboxValue(form.Item(key)) Then
						Parameters.Add(New SqlParameter("@criItem" & Right(key, Len(key) - 11), GetCheckboxValue(form.Item(key))))
					End If
				End If
			Next

			Me.CriteriaData = form

			Me.Report = New CCB18Report_DetailListing

			Me.StoredProcedureName = "srptCCB18_Detail"
			Me.Parameters = Parameters.ToArray()
			Me.AdditionalParameters = addParams.ToArray()

			Me.FileName = "CCB18ReportDetailListingReport"
			Me.Timeout = 0
			If form("isExcelExport") IsNot Nothing Then
				Dim formType As String() = form("isExcelExport").ToString().Split(CType(",", Char()))
				' Excel export here always passes False as the last Preview argument, unlike the
				' main report's choice between 1 and 2.
				Return Preview(True, formType(0), False)
			Else
				Return Preview(False, 0, False)
			End If

		End Function


		''' <summary>
		''' Copies every posted field into ViewData under the same key, so the DetailListing view
		''' can read each one by name.
		''' </summary>
		Public Function DetailListing(form As FormCollection) As ActionResult
			For Each key As Object In form.Keys
				ViewData(key) = form.Item(key)
			Next

			Return View("DetailListing")

		End Function


		''' <summary>
		''' Modify header page
		''' </summary>
		''' <param name="id"></param>
		''' <returns></returns>
		Function ModifyHeader(id As Integer) As ActionResult

			' The id is treated as a division ID. If no division matches, for example 0, the view
			' gets the All label and 0 below.
			Dim divisionRecord As Division = (From d In CAREDataRepository.Divisions() Where d.ID = id).FirstOrDefault

			Dim Header As CCB18ReportHeader
			Try
				Header = HeaderRepository.Find(id)
				If IsNothing(Header) Then
					' A division without a saved header gets a new one from New(id). This action
					' itself never calls Create or Update.
					Header = HeaderRepository.[New](id)
				End If


				If divisionRecord IsNot Nothing Then
					ViewData("DivisionName") = divisionRecord.Name

					ViewData("DivisionID") = divisionRecord.ID
				Else
					ViewData("DivisionName") = "All"
					ViewData("DivisionID") = 0
				End If

				Return View("Header", Header)

			Catch ex As Exception
				'5/11/2022 - Add support for new header
				ViewData("ErrorSummary") = ex.Message
				' On any failure the view gets the error text and a blank header, but DivisionID
				' keeps the requested id rather than 0.
				ViewData("DivisionName") = "All"
				ViewData("DivisionID") = id

				Return View("Header", New CCB18ReportHeader)

			End Try

		End Function

		''' <summary>
		''' Save header page
		''' </summary>
		''' <param name="formData"></param>
		''' <returns></returns>
		Function SaveHeader(formData As FormCollection) As ActionResult
			'initialize variables
			Dim Header As CCB18ReportHeader
			' Set when Find returns nothing, and it later decides between Create and Update.
			Dim recordAdded As Boolean = False
			' The posted DivisionID is the header's key, matching the id that ModifyHeader uses.
			Dim Div_ID As Integer = CInt(formData("DivisionID"))

			Dim lstVals As New List(Of ValidationBase)

			' Replaces the validator list set in OnActionExecuting with an empty one for the
			' header view.
			ViewData("ClientSideValidations") = lstVals

			'get or create instance of data object from repository
			Try
				Header = HeaderRepository.Find(Div_ID)
				If IsNothing(Header) Then
					Header = HeaderRepository.[New](Div_ID)
					recordAdded = True
				End If
			Catch ex As ModelValidationException
				ProcessValidationErrors(ex, Me.HeaderRepository)
				Return View("Header", New CCB18ReportHeader())
			Catch ex As Exception
				ViewData("ErrorSummary") = ex.Message
				Return View("Header", New CCB18ReportHeader)
			End Try


			'update data object with values from form submission
			If UpdateHeaderInformation(formData, Header) Then

				'save changes to data object
				Try
					If recordAdded Then
						HeaderRepository.Create(Header)
					Else
						HeaderRepository.Update(Header)
					End If

					' Success and each failure return the Header view with the user's edits still
					' in Header. Failures add ModelState errors or an ErrorSummary.
					Return View("Header", Header)
				Catch ex As ModelValidationException
					ProcessValidationErrors(ex, Me.HeaderRepository)
					Return View("Header", Header)
				Catch ex As Exception
					ViewData("ErrorSummary") = ex.Message
					Return View("Header", Header)
				End Try

			Else
				'problem occurred so return to view
				ModelState.AddModelError("message", "There was an error updating the header information.  Please review the errors below.")
				Return View("Header", Header)
			End If

		End Function

		''' <summary>
		''' TryUpdateModel() doesn't skip any properties in an object so I wanted a way to only update the properties I want.  I can also use this to map different form fields to different properties in the model.
		''' </summary>
		''' <param name="formData"></param>
		''' <param name="headerRecord"></param>
		''' <returns></returns>
		Private Function UpdateHeaderInformation(formData As FormCollection, ByRef headerRecord As CCB18ReportHeader) As Boolean
			' Only these twelve fields are bound from the form, and anything else posted is
			' ignored. TryUpdateModel returns False when binding leaves ModelState invalid, which
			' SaveHeader turns into a model error.
			Dim myProperties As New List(Of String) From {"ContactPerson", "PhoneNumber", "Extension", "Title", "EMail", "SupervisorContactPerson", "SupervisorPhoneNumber", "SupervisorExtension", "SupervisorTitle", "SupervisorEMail", "Comments", "VendorNumber"}
			Return TryUpdateModel(headerRecord, myProperties.ToArray, formData.ToValueProvider())
		End Function
	End Class
End Namespace
