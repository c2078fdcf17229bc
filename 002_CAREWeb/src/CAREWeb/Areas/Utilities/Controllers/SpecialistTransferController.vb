' Controller for moving families from one specialist to another. OnActionExecuting builds a
' repository tied to the signed-in user on every request, and every action reads it, so that hook
' must run first. Index and ReinitializeFamilyList both clear the staged family list and then read
' the unassigned and assigned families. ReinitializeFamilyList first restages rows for the chosen
' specialist, termination option, date and type, and returns both lists as JSON. Transfer hands
' the from and to specialists and an ID string to the repository. Specailist supplies specialist
' names filtered by active status.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.UtilitiesArea.Controllers
Public Class SpecialistTransferController
	Inherits SecureController

	Public CAREDataRepository As CAREData.CAREDataRepository
	Public SpecialistRepository As CAREData.SpecialistRepository
    Public Validator As CriteriaValidator


	Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
		MyBase.OnActionExecuting(filterContext)
		' The repository is built with the current user's name, and SpecialistRepository is taken
		' from it, so neither exists before this hook runs.
		CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
		SpecialistRepository = CAREDataRepository.SpecialistRepository()
		SetPrimaryRepository(CAREDataRepository)
	End Sub
    ' GET: Utilities/SpecialistTransfer
    Function Index() As ActionResult
		' The date rule is added to the Validator made in the constructor, and its client-side
		' form is passed to the view.
		Validator.Validations.Add(New ModelValidation.Validations.ValidateDate("FamilyTermDate", "A valid termination date is required."))
		ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        ClearFamilyList()
        ' Index always loads type 1. Later reloads use the TypeID the client sends.
        ViewData("UnassignedFamilies") = SpecialistRepository.SpecialistTransferFamilies(1)
        ViewData("AssignedFamilies") = SpecialistRepository.SpecialistAssignedFamilies(1)
        Return View()
    End Function

    Sub New()
        Validator = New CriteriaValidator
    End Sub
    Public Function ClearFamilyList() As Boolean
        Return SpecialistRepository.ClearFamilyList()
    End Function
    Public Function ReinitializeFamilyList(ByVal SpecialistID As Integer, ByVal TermOption As Integer?, ByVal TermDate As Date?, ByVal TypeID As Integer?) As JsonResult

        ' Clearing before SetFamilyList keeps rows staged by an earlier call out of the lists read
        ' below.
        ClearFamilyList()
        SetFamilyList(SpecialistID, TermOption, TermDate, TypeID)
        Dim UnassignedFamilies = SpecialistRepository.SpecialistTransferFamilies(TypeID)
        Dim AssignedFamilies = SpecialistRepository.SpecialistAssignedFamilies(TypeID)
        Return Json(New With {.assigned = AssignedFamilies, .unassigned = UnassignedFamilies}, JsonRequestBehavior.AllowGet)
    End Function
    Public Function SetFamilyList(ByVal SpecialistID As Integer, ByVal TermOption As Integer?, ByVal TermDate As Date?, ByVal TypeID As Integer?) As Boolean
        Return SpecialistRepository.InsertSpecialistTransfer(SpecialistID, TermOption, TermDate, TypeID)
    End Function
    ''' <summary>
    ''' Function (ajax) to return JSON list of Specialist
    ''' </summary>
    ''' <returns>JsonResult</returns>
    ''' <remarks></remarks>
    Function Specailist(ByVal status As Integer) As JsonResult
        Dim SpecialistList As IEnumerable(Of Object) = New List(Of Object)
        ' Status 0 returns inactive specialists, 1 returns active ones, and any other value, for
        ' example 2, returns all of them.
        Select Case status
            Case 0
                SpecialistList = (From e In CAREDataRepository.Entities.Specialists
                            Where e.Active = False
                            Select id = e.ID, name = e.LastName & " " & e.FirstName
                            Order By name).ToList

            Case 1
                SpecialistList = (From e In CAREDataRepository.Entities.Specialists
                            Where e.Active = True
                            Select id = e.ID, name = e.LastName & " " & e.FirstName
                            Order By name).ToList

            Case Else
                SpecialistList = (From e In CAREDataRepository.Entities.Specialists
                          Select id = e.ID, name = e.LastName & " " & e.FirstName
                          Order By name).ToList

        End Select

        Return Json(New With {.specialist = SpecialistList.ToList}, JsonRequestBehavior.AllowGet)
    End Function
    Public Function Transfer(ByVal FromSpecialist As Integer?, ByVal ToSpecialist As Integer?, ByVal IDs As String, ByVal TypeID As Integer?) As Boolean
        ' Both specialists must be supplied. Calling .Value on a missing Integer? throws
        ' InvalidOperationException before the repository is reached.
        Return SpecialistRepository.Transfer(FromSpecialist.Value, ToSpecialist.Value, IDs, TypeID)
    End Function


    ''' <summary>
    '''Internal class used to validate form data
    ''' </summary>
    Public Class CriteriaValidator
		Inherits Global.CAREData.ModelValidation.ValidatorBase
		Implements Global.CAREData.ModelValidation.ICustomEntityValidator(Of Object)

		Public FormData As Object

		Public Sub New()
			Validations = New List(Of ModelValidation.ValidationBase)
		End Sub

		Public Function Validate(ByRef FormData As Object) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Object).Validate
			Me.FormData = FormData

			' Every validation runs even after one fails, and this loop only ever sets IsValid to
			' False, so the result starts from whatever value IsValid already holds.
			For Each v In Validations
				If Not v.Validate(Me.FormData) Then IsValid = False
			Next

			Return IsValid

		End Function
	End Class
End Class
End Namespace
