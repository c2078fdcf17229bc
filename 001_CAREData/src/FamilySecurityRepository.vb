''' <summary>
''' Stores and reads per-user family access rows (FamilySecurity), each keyed by a family ID
''' together with a user ID, on top of EntityListRepository. Every read and write first passes a
''' SecurityValidations rights check, which uses the messages set in the constructor. On failure it
''' raises ModelValidationException carrying either the error summary or a division message. Create
''' and Update also check division rights when familyDivisionID is positive and save through the
''' shared Entities context. They then reload the row through FindByUser, so the returned record has
''' its Family loaded.
''' </summary>
Public Class FamilySecurityRepository
	Inherits EntityListRepository(Of FamilySecurity)

	Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal familyID As Integer = 0)
		MyBase.New(EntityData, Username)
		ObjectName = "FamilyForm"
		CannotAddMessage = "You do not have permission to add a new family Status Entry record."
		CannotDeleteMessage = "You do not have permission to delete family Status Entry records."
		CannotEditMessage = "You do not have permission to edit family Status Entry records."
		CannotViewMessage = "You do not have permission to view family Status Entry records."
		' These messages are what HasAddRights, HasViewRights and HasEditRights receive in the
		' methods below, so changing them changes the text users see when refused.
		EntityGroup = "FamilySecurityEntries"
		Initialize()
	End Sub

	''' <summary>
	''' Processes a request to create a new database record.
	''' </summary>
	''' <param name="record">the new database record to create</param>
	Public Overrides Function Create(ByVal record As FamilySecurity) As FamilySecurity
		Dim newrecord As FamilySecurity
		Dim nullvar = New Object
		Dim obj = CType(record, Object)
		Dim modelType As String = obj.GetType.Name
		' The entity set name is looked up in the conceptual model by matching the record's
		' runtime type name to an element type name; First throws if no set in the container
		' matches.
		Dim metas As IEnumerable(Of System.Data.Entity.Core.Metadata.Edm.EntitySetBase) = Entities.MetadataWorkspace.GetEntityContainer(Entities.DefaultContainerName, System.Data.Entity.Core.Metadata.Edm.DataSpace.CSpace).BaseEntitySets.
																Where(Function(meta) meta.ElementType.Name = modelType)
		Dim entitySetName As String = metas.Select(Function(meta) meta.Name).First

		Dim hasAccess As Boolean = True
		' Division rights are checked only for a positive familyDivisionID; at zero or below
		' hasAccess stays True and only the add-rights check decides.
		If familyDivisionID > 0 Then
			hasAccess = SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add")
		End If
		' Missing add rights is reported before the division result, so a user failing both sees
		' the rights summary rather than the division message.
		If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
			If hasAccess Then
				Entities.AddObject(entitySetName, obj)
				SaveChanges()
				' The row is re-read instead of returning the argument so the result includes the
				' Family navigation; FindByUser checks view rights again after the save has
				' already happened.
				newrecord = FindByUser(record.FamilyID, record.UserID)
			Else
				Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
			End If
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
		Return newrecord
	End Function

	''' <summary>
	''' Processes a request to delete an existing database record.
	''' </summary>
	''' <param name="record">the database record to delete</param>
	Public Overrides Function Delete(ByVal record As FamilySecurity) As Boolean
		Return MyBase.Delete(record)
	End Function

	''' <summary>
	''' Finds a database record by the identifying field.
	''' </summary>
	''' <param name="id">the identifier of the record to be rteurned</param>
	Public Overrides Function Find(ByVal id As Integer) As FamilySecurity
		Dim result As FamilySecurity
		If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
			' A match needs both the family ID and the repository's current UserID, since id alone
			' does not identify one row; FirstOrDefault yields Nothing when this user has no row
			' for that family.
			result = (From e In Entities.FamilySecurities.Include("Family")
					  Where e.FamilyID = id And e.UserID = UserID
					  Select e).FirstOrDefault
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
		Return result
	End Function
	''' <summary>
	''' returns 1 user definition
	''' </summary>
	''' <param name="id"></param>
	''' <returns>User Definition</returns>
	Public Function FindByUser(ByVal id As Integer, userid As Integer) As FamilySecurity
		Dim result As FamilySecurity
		If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
			result = (From e In Entities.FamilySecurities.Include("Family")
					  Where e.FamilyID = id And e.UserID = userid
					  Select e).FirstOrDefault
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
		Return result
	End Function

	''' <summary>
	''' returns a list of all active user definite template field entries.  
	''' </summary>
	''' <returns></returns>
	Public Overrides Function List(Optional UserID As Integer = 0) As List(Of FamilySecurity)
		Dim result As List(Of FamilySecurity)
		If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
			result = (From e In Entities.FamilySecurities
				  Where e.UserID = UserID
				  Order By e.Family.PrimaryLastName, e.Family.PrimaryFirstName
				  Select e).ToList
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
		Return result
	End Function

	''' <summary>
	''' Updates an existing database record.
	''' </summary>
	''' <param name="record">the existing database record to update</param>
	Public Overrides Function Update(ByVal record As FamilySecurity) As FamilySecurity
		Dim newrecord As FamilySecurity
		Dim nullvar = New Object
		Dim obj = CType(record, Object)

		Dim hasAccess As Boolean = True
		If familyDivisionID > 0 Then
			hasAccess = SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit")
		End If
		If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
			If hasAccess Then
				' Audit fields are assigned by late binding on Object, so the GetProperty checks
				' keep a type lacking UpdateUserID or UpdateDate from raising a missing-member
				' error at run time.
				If obj.GetType.GetProperty("UpdateUserID") IsNot Nothing Then
					obj.UpdateUserID = UserID
				End If
				If obj.GetType.GetProperty("UpdateDate") IsNot Nothing Then
					obj.UpdateDate = DateTime.Now()
				End If
				' Nothing is attached here, so SaveChanges persists the edit only if record is
				' already tracked by Entities.
				SaveChanges()
				newrecord = FindByUser(record.FamilyID, record.UserID)
			Else
				Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
			End If
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
		Return newrecord
	End Function
End Class
