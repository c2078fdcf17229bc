' Handles compliance task records for a family through the generic entity list base class. The
' per-request setup creates the repository and validator. That setup must run before BindModel or
' MarkComplete, since both use the repository it creates.
Imports System.Web.Mvc
Imports CAREData
Imports System.Web.WebPages.Html

Namespace CAREWeb.Areas.CaseManagement.Controllers
	Public Class FamilyComplianceTaskController
		Inherits EntityListController(Of FamilyComplianceTask)

		Private FamilyComplianceTaskRepository As FamilyComplianceTaskRepository
		Private FamilyComplianceRepository As FamilyComplianceRepository

		Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
			CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
			FamilyComplianceTaskRepository = CAREDataRepository.FamilyComplianceTaskRepository()
			SetPrimaryRepository(FamilyComplianceTaskRepository)
			CustomPropertyObjectName = "FamilyComplianceTaskForm"
			AddValidator(FamilyComplianceTaskRepository.FamilyComplianceTaskValidator)
			InlineStyleListing = False
			MyBase.OnActionExecuting(filterContext)
		End Sub

		Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object
			Dim familyComplianceTask = DirectCast(entityRecord, FamilyComplianceTask)

			PropertyList.Add("FamilyID")
			PropertyList.Add("Memo")
			PropertyList.Add("CompletionDate")
			' Only FamilyID, Memo and CompletionDate are bound from the form, and any other posted
			' field is ignored. Both returns give back the same object, because
			' familyComplianceTask is entityRecord cast.
			If TryUpdateModel(familyComplianceTask, PropertyList.ToArray(), form.ToValueProvider()) Then
				Return familyComplianceTask
			End If

			Return entityRecord
		End Function

		<HttpPost()>
		Public Function MarkComplete(familyComplianceTaskID As Integer) As Web.Mvc.JsonResult

			Dim RetVal = FamilyComplianceTaskRepository.MarkComplete(familyComplianceTaskID)

			' The repository returns a nullable date. With a value, the client gets it in the
			' current culture's short date format, and otherwise it gets an empty string.
			If RetVal.HasValue Then
				Dim completionDate = RetVal.Value

				Return Json(New With {.completionDate = completionDate.ToString("d")})
			Else
				Return Json(New With {.completionDate = ""})
			End If
		End Function
	End Class
End Namespace
