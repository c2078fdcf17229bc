Imports CAREData
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
Public Class MELRATIA9600ReportController
	Inherits ReportController

	Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
		MyBase.OnActionExecuting(filterContext)
		ObjectName = "FamilyForm"
		SetSecurityInformation()

		Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("FamilyID", "A valid provider ID is required."))
		Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("FamilyID", "You must select a family."))
		Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("EffectiveDate", "A valid effective date is required."))
		Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))


		ViewData("ClientSideValidations") = Validator.ClientSideValidations()
	End Sub

	Public Function Index() As ActionResult
		Try
			CAREDataRepository.CheckSecurityRightsReport()
			Dim applicationTypes As New Dictionary(Of Integer, String)
			Dim addressOptions As New Dictionary(Of Integer, String)
			Dim sectionVII As New Dictionary(Of Integer, String)
			applicationTypes.Add(0, "None")
			applicationTypes.Add(1, "Initial")
			applicationTypes.Add(2, "Recertification")
			addressOptions.Add(1, "Main")
			addressOptions.Add(2, "Mailing")
			sectionVII.Add(0, "None")
			sectionVII.Add(1, "Accepted")
			sectionVII.Add(2, "Denied")
			ViewData("ApplicationType") = New SelectList(applicationTypes.ToArray(), "Key", "Value", 1)

			ViewData("FamilyAddress") = New SelectList(addressOptions.ToArray(), "Key", "Value", CAREDataRepository.GetSystemOption("MELRATIA9600FamilyAddress"))
			ViewData("SectionVIIEligibilityStatus") = New SelectList(sectionVII.ToArray(), "Key", "Value", 0)
			ViewData("ReportName") = ObjectName
			ViewData("ReportDisplayName") = "MELRATIA-9600"
			Return View()
		Catch ex As CAREData.ModelValidation.ModelValidationException
			ProcessValidationErrors(ex, CAREDataRepository)
			DisplayNotice(ex.Message)
			Return View("Error")
		End Try
	End Function

	Public Function DisplayReport(form As FormCollection) As ActionResult
		'this is the simplfied method of filling the paramater array
		'all fields that need to go into the proc should be named the same as they appear on the screen
		'this makes their names shorter and works well with defaultifempty
		Dim myRptParams As New List(Of SqlParameter)
		Dim FeeCalc_Enable_Family_Fee_Projection = CAREDataRepository.GetSystemOption("Enable9600FamilyFeeProjection")
		Dim FamID As Integer = DefaultIfEmpty(FixDataType(form("FamilyID"), 8), 0)

		myRptParams.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), 8), 0)))
		myRptParams.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), 31), DBNull.Value)))
		myRptParams.Add(New SqlParameter("@criApplicationType", DefaultIfEmpty(FixDataType(form("ApplicationType"), 20), 1)))
		myRptParams.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), 20), 1)))
		myRptParams.Add(New SqlParameter("@criSectionVIIEligibilityStatus", DefaultIfEmpty(FixDataType(form("SectionVIIEligibilityStatus"), 20), 0)))
		myRptParams.Add(New SqlParameter("@criPrintBlank", DefaultIfEmpty(GetCheckboxValue(form("PrintBasicInfoOnly")), 0)))
		myRptParams.Add(New SqlParameter("@cri9600ReportID", DefaultIfEmpty(FixDataType(form("ReportID"), 8), 0)))

		Dim myAdditionalRptParams As New List(Of SqlParameter)

		myAdditionalRptParams.Add(New SqlParameter("_FamilyFeeSchedule", CAREDataRepository.FamilyIncomeFeeHistoryRepository(0).GetFamilyFeeSchedule(form("FamilyID"), form("EffectiveDate"))))
		myAdditionalRptParams.Add(New SqlParameter("_HideEffectiveDate", CAREDataRepository.GetSystemOption("HideEffectiveDate")))
		myAdditionalRptParams.Add(New SqlParameter("_ShowEmploymentNotes", CAREDataRepository.GetSystemOption("ShowEmploymentNotes")))
		myAdditionalRptParams.Add(New SqlParameter("_ExcludePrivateScheduleHours", GetCheckboxValue(form("ExcludePrivateScheduleHours"))))
		myAdditionalRptParams.Add(New SqlParameter("_PrintBasicInfoOnly", GetCheckboxValue(form("PrintBasicInfoOnly"))))
		myAdditionalRptParams.Add(New SqlParameter("_ShowFamilyFeeProjection", FeeCalc_Enable_Family_Fee_Projection))

		'this determines the preferred language of the family
		Dim familyRecord As Family = CAREDataRepository.Entities.Families.FirstOrDefault(Function(f) f.ID = FamID)
		Dim isSpanish As Boolean = False
		If familyRecord IsNot Nothing Then
			Dim lang As NativeLanguage = CAREDataRepository.Entities.NativeLanguages.FirstOrDefault(Function(e) e.ID = familyRecord.DocumentLanguageID)
			If lang IsNot Nothing Then
				isSpanish = lang.Name.ToLower = "spanish"
			End If
		End If

		If isSpanish Then
			'we then load up the special spanish reports
			'something every time you create a view here create a view in spanish as well
			'this wont work for quarterly reports because the same code and view and report is used for everyone
			Report = New MELRATIA9600ReportSpanish
		Else
			'this is the default
			'we set up the report and pass the data source.   Repeate this is each to correspond to the right data source.

			Report = New MELRATIA9600Report

		End If


		'this part of the process needed
		'the report name in the tool box
		StoredProcedureName = "srptMELRATIA9600"
		CriteriaData = form

		Parameters = myRptParams.ToArray
		AdditionalParameters = myAdditionalRptParams.ToArray

		'set the file name to come from the report itself
		FileName = ObjectName


		If form("ReportID") IsNot Nothing Then
			Session("MELRATIA9600ID") = form("ReportID")
		End If


		'this will set up the report as a virtual file to be ready to be dumped to the screen
		Return Preview(False, 0, False)
		'this is where the report is actually dumped.  If you want to have this dumped to a pdf, file system, etc,
		'there are ways to intercept this report object and do that.
	End Function

	Public Function DisplayReport_EssentialWorker(form As FormCollection) As ActionResult
		'this is the simplfied method of filling the paramater array
		'all fields that need to go into the proc should be named the same as they appear on the screen
		'this makes their names shorter and works well with defaultifempty
		Dim myRptParams As New List(Of SqlParameter)

		myRptParams.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), 8), 0)))
		myRptParams.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), 31), DBNull.Value)))
		myRptParams.Add(New SqlParameter("@criApplicationType", DefaultIfEmpty(FixDataType(form("ApplicationType"), 20), 1)))
		myRptParams.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), 20), 1)))
		myRptParams.Add(New SqlParameter("@criSectionVIIEligibilityStatus", DefaultIfEmpty(FixDataType(form("SectionVIIEligibilityStatus"), 20), 0)))
		myRptParams.Add(New SqlParameter("@criPrintBlank", DefaultIfEmpty(GetCheckboxValue(form("PrintBasicInfoOnly")), 0)))

		Dim myAdditionalRptParams As New List(Of SqlParameter)
		myAdditionalRptParams.Add(New SqlParameter("_FamilyFeeSchedule", CAREDataRepository.FamilyIncomeFeeHistoryRepository(0).GetFamilyFeeSchedule(form("FamilyID"), form("EffectiveDate"))))
		myAdditionalRptParams.Add(New SqlParameter("_HideEffectiveDate", CAREDataRepository.GetSystemOption("HideEffectiveDate")))
		myAdditionalRptParams.Add(New SqlParameter("_ShowEmploymentNotes", CAREDataRepository.GetSystemOption("ShowEmploymentNotes")))
		myAdditionalRptParams.Add(New SqlParameter("_ExcludePrivateScheduleHours", GetCheckboxValue(form("ExcludePrivateScheduleHours"))))
		myAdditionalRptParams.Add(New SqlParameter("_PrintBasicInfoOnly", GetCheckboxValue(form("PrintBasicInfoOnly"))))

		''''' Created just to have esential worker application 9600 report.
		Dim FamID As Integer = DefaultIfEmpty(FixDataType(form("FamilyID"), 8), 0)

		'this determines the preferred language of the family
		Dim familyRecord As Family = CAREDataRepository.Entities.Families.FirstOrDefault(Function(f) f.ID = FamID)
		Dim isSpanish As Boolean = False
		If familyRecord IsNot Nothing Then
			Dim lang As NativeLanguage = CAREDataRepository.Entities.NativeLanguages.FirstOrDefault(Function(e) e.ID = familyRecord.DocumentLanguageID)
			If lang IsNot Nothing Then
				isSpanish = lang.Name.ToLower = "spanish"
			End If
		End If

		If isSpanish Then
			'we then load up the special spanish reports
			'something every time you create a view here create a view in spanish as well
			'this wont work for quarterly reports because the same code and view and report is used for everyone
			Report = New EssentialWorkerReport
		Else
			'this is the default
			'we set up the report and pass the data source.   Repeate this is each to correspond to the right data source.

			Report = New EssentialWorkerReport

		End If

		'this part of the process needed
		'the report name in the tool box
		StoredProcedureName = "srptEssentialWorkerApplication"
		CriteriaData = form

		Parameters = myRptParams.ToArray
		AdditionalParameters = myAdditionalRptParams.ToArray

		'set the file name to come from the report itself
		FileName = ObjectName

		'this will set up the report as a virtual file to be ready to be dumped to the screen
		Return Preview(False, 0, False)
		'this is where the report is actually dumped.  If you want to have this dumped to a pdf, file system, etc,
		'there are ways to intercept this report object and do that.
	End Function

	<HttpGet()>
	Public Function SignatureCriteriaForm(ReportID As String) As ActionResult
		ViewData("UserName") = User.Identity.Name
		ViewData("ReportID") = ReportID
		ViewData("CalledForm") = If(ReportID IsNot Nothing, "Utility", Nothing)
		Return View("_Signature")
	End Function
	<HttpPost()>
	Public Function SaveSignature(form As FormCollection) As JsonResult

		Dim caseNumber As Integer = CInt(Session("MELRATIA9600ID"))

		Dim signature = CAREDataRepository.Entities.MELRATIA9600Image.FirstOrDefault(Function(e) e.C9600ReportID = caseNumber)
		If signature Is Nothing Then
			signature = New MELRATIA9600Image
			signature.C9600ReportID = caseNumber
			signature.Image = form("Signature")
			signature.EntryDate = DateTime.Now
			signature.EntryUserID = CAREDataRepository.UserID
			signature.IPAddress = Session("IPAddress")

			CAREDataRepository.Entities.MELRATIA9600Image.AddObject(signature)
			CAREDataRepository.Entities.SaveChanges()
		Else
			signature.Image = form("Signature")
			signature.EntryDate = DateTime.Now
			signature.EntryUserID = CAREDataRepository.UserID
			signature.IPAddress = Session("IPAddress")
			CAREDataRepository.Entities.SaveChanges()
		End If

		Return Json(New With {.success = "Success"})

	End Function
	Public Function Save9600Report(form As FormCollection) As Integer

		Dim model As New CAREData.MELRATIA9600

		Try
			' A seperate list is needed for Repository Parameters
			Dim myRptParams As New List(Of SqlParameter)
			myRptParams.Add(New SqlParameter("@criFamilyID", form("FamilyID")))
			myRptParams.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(form("EffectiveDate"), DBNull.Value)))
			myRptParams.Add(New SqlParameter("@criApplicationType", DefaultIfEmpty(form("ApplicationType"), DBNull.Value)))
			myRptParams.Add(New SqlParameter("@criPrintAddress", form("PrintAddress")))
			myRptParams.Add(New SqlParameter("@criSectionVIIEligibilityStatus", form("SectionVIIEligibilityStatus")))
			myRptParams.Add(New SqlParameter("@criExcludePrivateScheduleHours", GetCheckboxValue(form("ExcludePrivateScheduleHours"))))
			myRptParams.Add(New SqlParameter("@criEntryUserID", CAREDataRepository.UserID))

			Dim reportObject
			reportObject = New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnField("sinsMELRATIA9600Report", myRptParams.ToArray)
			Dim newId As Integer = reportObject
			Dim signature = CAREDataRepository.Entities.MELRATIA9600Image.FirstOrDefault(Function(e) e.C9600ReportID = newId)
			If signature Is Nothing Then
				signature = New MELRATIA9600Image
				signature.C9600ReportID = newId
				signature.EntryDate = DateTime.Now
				signature.EntryUserID = CAREDataRepository.UserID
				signature.IPAddress = Session("IPAddress")

				CAREDataRepository.Entities.MELRATIA9600Image.AddObject(signature)
				CAREDataRepository.Entities.SaveChanges()
			Else
				signature.EntryDate = DateTime.Now
				signature.EntryUserID = CAREDataRepository.UserID
				signature.IPAddress = Session("IPAddress")
				CAREDataRepository.Entities.SaveChanges()
			End If

			Return reportObject

		Catch ex As Exception
			Throw
		End Try


	End Function

	Public Sub SaveToDocument(form As FormCollection)
		Dim myRptParams As New List(Of SqlParameter)
		Dim myRpt As FileStreamResult
		Dim FeeCalc_Enable_Family_Fee_Projection = CAREDataRepository.GetSystemOption("Enable9600FamilyFeeProjection")

		Try

			myRptParams.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), 8), 0)))
			myRptParams.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), 31), DBNull.Value)))
			myRptParams.Add(New SqlParameter("@criApplicationType", DefaultIfEmpty(FixDataType(form("ApplicationType"), 20), 1)))
			myRptParams.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), 20), 1)))
			myRptParams.Add(New SqlParameter("@criSectionVIIEligibilityStatus", DefaultIfEmpty(FixDataType(form("SectionVIIEligibilityStatus"), 20), 0)))
			myRptParams.Add(New SqlParameter("@criPrintBlank", DefaultIfEmpty(GetCheckboxValue(form("PrintBasicInfoOnly")), 0)))
			myRptParams.Add(New SqlParameter("@cri9600ReportID", DefaultIfEmpty(FixDataType(form("ReportID"), 8), 0)))

			Dim myAdditionalRptParams As New List(Of SqlParameter)

			myAdditionalRptParams.Add(New SqlParameter("_FamilyFeeSchedule", CAREDataRepository.FamilyIncomeFeeHistoryRepository(0).GetFamilyFeeSchedule(form("FamilyID"), form("EffectiveDate"))))
			myAdditionalRptParams.Add(New SqlParameter("_HideEffectiveDate", CAREDataRepository.GetSystemOption("HideEffectiveDate")))
			myAdditionalRptParams.Add(New SqlParameter("_ShowEmploymentNotes", CAREDataRepository.GetSystemOption("ShowEmploymentNotes")))
			myAdditionalRptParams.Add(New SqlParameter("_ExcludePrivateScheduleHours", GetCheckboxValue(form("ExcludePrivateScheduleHours"))))
			myAdditionalRptParams.Add(New SqlParameter("_PrintBasicInfoOnly", GetCheckboxValue(form("PrintBasicInfoOnly"))))
			myAdditionalRptParams.Add(New SqlParameter("_ShowFamilyFeeProjection", FeeCalc_Enable_Family_Fee_Projection))

			'this determines the preferred language of the family
			Dim FamID As Integer = DefaultIfEmpty(FixDataType(form("FamilyID"), 8), 0)
			Dim familyRecord As Family = CAREDataRepository.Entities.Families.FirstOrDefault(Function(f) f.ID = FamID)
			Dim isSpanish As Boolean = False
			If familyRecord IsNot Nothing Then
				Dim lang As NativeLanguage = CAREDataRepository.Entities.NativeLanguages.FirstOrDefault(Function(e) e.ID = familyRecord.DocumentLanguageID)
				If lang IsNot Nothing Then
					isSpanish = lang.Name.ToLower = "spanish"
				End If
			End If

			If isSpanish Then
				'we then load up the special spanish reports
				'something every time you create a view here create a view in spanish as well
				'this wont work for quarterly reports because the same code and view and report is used for everyone
				Report = New MELRATIA9600ReportSpanish
			Else
				'this is the default
				'we set up the report and pass the data source.   Repeate this is each to correspond to the right data source.

				Report = New MELRATIA9600Report

			End If

			'this part of the process needed
			'the report name in the tool box
			StoredProcedureName = "srptMELRATIA9600"
			CriteriaData = form


			'do this to set the report parameters accordingly
			Parameters = myRptParams.ToArray
			AdditionalParameters = myAdditionalRptParams.ToArray

			'set the file name to come from the report itself
			FileName = ObjectName


			'this will set up the report as a virtual file to be ready to be dumped to the screen
			myRpt = Preview(False, 0, False)
			' The report's headers (an inline PDF of its length) are not this answer's, which is empty.
			Response.ClearHeaders()

			'this part saves the report to documents
			'usually this will happen automatically for you when you tie it to another screen, such as a provider
			' application, or a referral, but since 96 is so specialized, we manually dump it to documents.
			If familyRecord IsNot Nothing Then
				'we then set up the family document to go to the right place
				Dim catID = 1
				Dim cat = CAREDataRepository.DocumentCategory().FirstOrDefault(Function(e) e.Code = "96")
				If cat IsNot Nothing Then catID = cat.ID
				Dim document As New FamilyDocument With {
					.Date = DateTime.Now,
					.Description = "Signed 9600 Report " & form("EffectiveDate").Replace("12:00:00 AM", ""),
					.DocumentCategoryID = catID
				}
				'this function takes a report and prepares it to be saved into the document table.
				If myRpt IsNot Nothing Then
					document.Filepath = "9600.pdf"
					document.DocumentContentType = myRpt.ContentType

					' Read the data from the report stream into a byte array,
					' then into the document for storing in the database as binary data.

					Dim len = CInt(myRpt.FileStream.Length - 1)
					Dim fileData(len) As Byte
					myRpt.FileStream.Read(fileData, 0, fileData.Length)
					document.DocumentData = fileData

					'save it to the database
					Try
						familyRecord.FamilyDocuments.Add(document)
						If document.GetType().GetProperty("EntryUserID") IsNot Nothing Then document.UpdateUserID = CAREDataRepository.UserID
						If document.GetType().GetProperty("EntryDate") IsNot Nothing Then document.UpdateDate = DateTime.Now
						CAREDataRepository.Entities.SaveChanges()
					Catch ex As ModelValidation.ModelValidationException
						DisplayNotice(ex.Message)

					Catch ex As Exception
						ProcessSystemError(ex)
					End Try
				End If
			End If

		Catch ex As Exception
			ProcessSystemError(ex)
		End Try

	End Sub

End Class
End Namespace
