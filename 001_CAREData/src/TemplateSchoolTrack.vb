' Manages school-track templates. SchoolTrackTemplateRepository reads and deletes them behind
' permission checks and wraps entity functions that list, link and unlink items, while
' SchoolTrackTemplateValidator requires a Name. Delete builds a DeletionValidator whose nested
' ValidateLinkedRecords asks the repository's HasChildWithTempalte whether any ChildSchools row's
' SchoolTrack uses the template. If one does, the delete is refused. The deletion order is rights
' check, then linked-record check, then DeleteObject and SaveChanges.
Imports CAREData.ModelValidation

Public Class SchoolTrackTemplateRepository
	Inherits EntityListRepository(Of SchoolTrackTemplate)

	Public SchoolTrackTemplateValidator As SchoolTrackTemplateValidator

	Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
		MyBase.New(EntityData, Username)
		CAREDataRepository = New CAREDataRepository(EntityData, Username)
		ObjectName = "TemplateSchoolTrackForm"
		CannotAddMessage = "You do not have permission to add a new entry."
		CannotDeleteMessage = "You do not have permission to delete entries."
		CannotEditMessage = "You do not have permission to edit entries."
		CannotViewMessage = "You do not have permission to view entries."
		SchoolTrackTemplateValidator = New SchoolTrackTemplateValidator(Me)
		PrimaryValidator = SchoolTrackTemplateValidator
		EntityGroup = "SchoolTrackTemplates"
		Initialize()
	End Sub

	Public Overrides Function Find(id As Integer) As SchoolTrackTemplate
		If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
			Return (From i In Entities.SchoolTrackTemplates Where i.ID = id).FirstOrDefault
		Else
			Throw New ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	Public Overrides Function List(Optional id As Integer = Nothing) As List(Of SchoolTrackTemplate)
		If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
			Return (From n In Entities.SchoolTrackTemplates Order By n.Name).ToList
		Else
			Throw New ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' Each call creates a new DeletionValidator and adds it to Validators. SaveChanges returns a
	''' row count that converts to Boolean, so one deleted row gives True. A failed rights check or
	''' a linked child throws ModelValidationException before anything is removed.
	''' </summary>
	Public Overrides Function Delete(record As SchoolTrackTemplate) As Boolean
		Dim deletionValidator As New DeletionValidator(Me)
		Validators.Add(deletionValidator)
		If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
			If deletionValidator.Validate(record) Then
				Entities.DeleteObject(record)
				Return Entities.SaveChanges
			Else
				' The message comes from ValidateLinkedRecords and names the template that is
				' still in use.
				Throw New ModelValidationException(deletionValidator.Message)
			End If
		Else
			Throw New ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' ID is untyped, so DirectCast succeeds only on a boxed Integer or Nothing, which passes null
	''' to the entity function; any other type throws InvalidCastException.
	''' </summary>
	Public Function TemplateSchoolTrack_lstLinked(ID) As List(Of SchoolTrackTemplate_lstLinked_Item)
		Return Entities.SchoolTrackTemplate_lstLinked(DirectCast(ID, Integer?)).ToList
	End Function

	''' <summary>
	''' Uses the same ID handling as the linked list and returns the same item type, but it calls
	''' the non-linked entity function.
	''' </summary>
	Public Function TemplateSchoolTrack_lstNonLinked(ID) As List(Of SchoolTrackTemplate_lstLinked_Item)
		Return Entities.SchoolTrackTemplate_lstNonLinked(DirectCast(ID, Integer?)).ToList
	End Function

	''' <summary>
	''' boolLink selects the direction of the move, and IDs is passed through unchanged as a string;
	''' the function's result converts to the returned Boolean.
	''' </summary>
	Public Function MoveItem(ID As Integer, boolLink As Boolean, IDs As String) As Boolean
		Return Entities.SchoolTrackTemplate_Link(CType(ID, Integer?), CType(boolLink, Boolean?), IDs)
	End Function

	Public Function HasChildWithTempalte(SchoolTrackTemplateID As Integer) As Boolean
		' Include loads each ChildSchool's SchoolTrack, and the filter matches its
		' SchoolTrackTemplateID; the matches are materialized and counted, so one matching child
		' gives True.
		Return (From e In Entities.ChildSchools.Include("SchoolTrack") Where e.SchoolTrack.SchoolTrackTemplateID = SchoolTrackTemplateID).ToList.Count > 0
	End Function

End Class

Public Class SchoolTrackTemplateValidator
	Inherits ValidatorBase
	Implements ICustomEntityValidator(Of SchoolTrackTemplate)
	Private repository As SchoolTrackTemplateRepository
	Private entityRecord As SchoolTrackTemplate

	Sub New(ByRef repository As SchoolTrackTemplateRepository)
		IsValid = True
		Validations = New List(Of ValidationBase)
		Me.repository = repository
		Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
	End Sub

	Public Function Validate(ByRef recordToValidate As SchoolTrackTemplate) As Boolean Implements ICustomEntityValidator(Of SchoolTrackTemplate).Validate
		' Resetting IsValid first means a failure on a previous record does not carry over; an
		' empty Name fails the only rule.
		IsValid = True
		entityRecord = recordToValidate
		For Each v In Validations
			If Not v.Validate(entityRecord) Then IsValid = False
		Next
		Return IsValid
	End Function

End Class

Public Class DeletionValidator
	Inherits ValidatorBase
	Implements ICustomEntityValidator(Of SchoolTrackTemplate)
	Private repository As SchoolTrackTemplateRepository
	Private recordToValidate As SchoolTrackTemplate
	''' <summary>
	''' Holds the message of the last failing validation and starts empty; it is only written when a
	''' validation fails.
	''' </summary>
	Public Message As String = ""

	Sub New(ByRef repository As SchoolTrackTemplateRepository)
		IsValid = True
		Validations = New List(Of ValidationBase)
		Me.repository = repository
		' This is the only deletion rule: the template must not be linked to any child record.
		Validations.Add(New ValidateLinkedRecords("SchoolTrackID", Me.repository))
	End Sub

	Public Function Validate(ByRef recordToValidate As SchoolTrackTemplate) As Boolean Implements ICustomEntityValidator(Of SchoolTrackTemplate).Validate
		IsValid = True
		Me.recordToValidate = recordToValidate
		For Each v In Validations
			' Every validation runs; when several fail, Message keeps the last failing
			' validation's message.
			If Not v.Validate(Me.recordToValidate) Then
				Message = v.Message
				IsValid = False
			End If
		Next
		Return IsValid
	End Function

	Public Class ValidateLinkedRecords
		Inherits ValidationBase
		Private repository As SchoolTrackTemplateRepository

		Public Sub New(_field As String, ByRef repository As SchoolTrackTemplateRepository)
			MyBase.New(_field, "", ValidationScope.Server)
			Me.repository = repository
		End Sub

		''' <summary>
		''' dataObject is used late-bound: its Name is read for the message, and it is converted to
		''' SchoolTrackTemplate when passed to CheckChildWithTemplate.
		''' </summary>
		Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
			If CheckChildWithTemplate(dataObject) Then
				' For a template named "Track A" still in use, this yields "Track A is linked to
				' at least 1 child record and cannot be deleted."
				Message = dataObject.Name + " " + "is linked to at least 1 child record and cannot be deleted."
				Return False
			End If
			Return True
		End Function

		Public Function CheckChildWithTemplate(ByRef record As SchoolTrackTemplate) As Boolean
			' This delegates to the repository query on the record's ID, so the check depends on
			' the ChildSchools data at the time it is called.
			Return repository.HasChildWithTempalte(record.ID)
		End Function

	End Class

End Class
