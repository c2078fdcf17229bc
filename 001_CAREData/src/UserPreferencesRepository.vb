' Stores and retrieves per-user preference records, each keyed by user, preference name and
' category, through an Entity Framework context supplied by the caller. Most lookups run a LINQ
' query that is compiled once into a Shared delegate, so each public method calls the matching
' Compile_ method before invoking that delegate. Create acts as an upsert keyed on user, name and
' category ID, and SetPreference builds on it by resolving a category name to its ID. A value
' changed on an already-tracked record reaches the database only when a later save runs, such as
' SavePreferences or Update.
Imports System.Web
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects

''' <summary>
''' Repository class for managing UserPreference entities.
''' </summary>
Public Partial Class UserPreferencesRepository
	Inherits SecureRecordRepository(Of UserPreference)

#Region "Compiled Queries"

	''' <summary>
	''' Shared by all instances and built lazily: it stays Nothing until Compile_FindByID first
	''' runs, and every repository then reuses the same compiled delegate.
	''' </summary>
	Private Shared _FindByID_Compiled As Func(Of CAREEntities, Integer, UserPreference)
	Private Sub Compile_FindByID()
		If _FindByID_Compiled Is Nothing Then
			_FindByID_Compiled = CompiledQuery.Compile(Function(ctx As CAREEntities, id As Integer) (From i In ctx.UserPreferences Where i.ID = id).FirstOrDefault())
		End If
	End Sub

	''' <summary>
	''' Matches on user and name only, ignoring category, so if one name exists in several
	''' categories, whichever row FirstOrDefault returns first is used.
	''' </summary>
	Private Shared _FindByName_Compiled As Func(Of CAREEntities, Integer, String, UserPreference)
	Private Sub Compile_FindByName()
		If _FindByName_Compiled Is Nothing Then
			_FindByName_Compiled = CompiledQuery.Compile(Function(ctx As CAREEntities, uID As Integer, prefName As String) (From p In ctx.UserPreferences Where p.Name = prefName Where p.UserID = uID).FirstOrDefault())
		End If
	End Sub

	Private Shared _FindByNameAndCategoryName_Compiled As Func(Of CAREEntities, Integer, String, String, UserPreference)
	Private Sub Compile_FindByNameAndCategoryName()
		If _FindByNameAndCategoryName_Compiled Is Nothing Then
			_FindByNameAndCategoryName_Compiled = CompiledQuery.Compile(
Function(ctx As CAREEntities, uID As Integer, prefName As String, catName As String) (
	From p In ctx.UserPreferences
	Where p.Name = prefName
	Where p.UserID = uID
	Where p.Category.Name = catName).FirstOrDefault())
		End If
	End Sub

	Private Shared _FindByNameAndCategoryID_Compiled As Func(Of CAREEntities, Integer, String, Integer, UserPreference)
	Private Sub Compile_FindByNameAndCategoryID()
		If _FindByNameAndCategoryID_Compiled Is Nothing Then
			' Uses the same key that Create uses to decide between an insert and an update.
			_FindByNameAndCategoryID_Compiled = CompiledQuery.Compile(
Function(ctx As CAREEntities, uID As Integer, prefName As String, catID As Integer) (
	From p In ctx.UserPreferences
	Where p.Name = prefName
	Where p.UserID = uID
	Where p.CategoryID = catID).FirstOrDefault())
		End If
	End Sub

	''' <summary>
	''' Returns an IQueryable, so the query only runs when the caller materializes it with ToList.
	''' </summary>
	Private Shared _IDListByCategoryName_Compiled As Func(Of CAREEntities, Integer, String, IQueryable(Of Integer))
	Private Sub Compile_IDListByCategoryName()
		If _IDListByCategoryName_Compiled Is Nothing Then
			_IDListByCategoryName_Compiled = CompiledQuery.Compile(
Function(ctx As CAREEntities, uID As Integer, catName As String) (
	From c In ctx.UserPreferences
	Where c.Category.Name = catName
	Where c.UserID = uID).Select(Function(pref) pref.ID))
		End If
	End Sub

	Private Shared _NameListByCategoryName_Compiled As Func(Of CAREEntities, Integer, String, IQueryable(Of String))
	Private Sub Compile_NameListByCategoryName()
		If _NameListByCategoryName_Compiled Is Nothing Then
			_NameListByCategoryName_Compiled = CompiledQuery.Compile(
Function(ctx As CAREEntities, uID As Integer, catName As String) (
	From c In ctx.UserPreferences
	Where c.Category.Name = catName
	Where c.UserID = uID).Select(Function(pref) pref.Name))
		End If
	End Sub

	Private Shared _ListByCategoryName_Compiled As Func(Of CAREEntities, Integer, String, IQueryable(Of UserPreference))
	Private Sub Compile_ListByCategoryName()
		If _ListByCategoryName_Compiled Is Nothing Then
			' Include eager-loads Category, so callers can read it from the returned records
			' without a further query.
			_ListByCategoryName_Compiled = CompiledQuery.Compile(
Function(ctx As CAREEntities, uID As Integer, catName As String) (
	From c In ctx.UserPreferences.Include("Category")
	Where c.Category.Name = catName
	Where c.UserID = uID))
		End If
	End Sub

	Private Shared _ListByUserID_Compiled As Func(Of CAREEntities, Integer, IQueryable(Of UserPreference))
	Private Sub Compile_ListByUserID()
		If _ListByUserID_Compiled Is Nothing Then
			_ListByUserID_Compiled = CompiledQuery.Compile(
Function(ctx As CAREEntities, uID As Integer) (
	From u In ctx.UserPreferences.Include("Category")
	Where u.UserID = uID))
		End If
	End Sub

#End Region

#Region "Constructor"

	''' <summary>
	''' The same context goes to both the base repository and the CAREDataRepository, so their
	''' changes share one context and are written by one SaveChanges.
	''' </summary>
	Public Sub New(ByRef EntityData As CAREEntities, Username As String)
		MyBase.New(EntityData, Username)
		Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
	End Sub

#End Region

	''' <summary>
	''' A record with the same user, name and category ID is updated rather than duplicated. For
	''' example, saving name X with value 5 when X already holds 3 changes the tracked row to 5
	''' instead of adding a second X.
	''' </summary>
	Public Overrides Function Create(ByVal record As UserPreference) As UserPreference
		Compile_FindByNameAndCategoryID()
		Dim rec As UserPreference = _FindByNameAndCategoryID_Compiled.Invoke(Entities, record.UserID, record.Name, record.CategoryID)
		If rec Is Nothing Then
			Entities.AddToUserPreferences(record)
		Else
			rec.Value = record.Value
			' From here the tracked entity replaces the passed one, so the ID read below belongs
			' to the stored row.
			record = rec
			Me.Update(record)
		End If
		' Inserts the new record or persists the copied value; afterwards record.ID holds the
		' database row's ID.
		Entities.SaveChanges()
		Dim id As Integer = record.ID
		' Re-reads through Find, so the caller gets the entity returned by the compiled query.
		Return Me.Find(id)
	End Function

	Public Overrides Function Delete(ByVal record As UserPreference) As Boolean
		' Reloads by ID, so the object deleted is the one tracked by this context rather than the
		' caller's instance.
		Dim existing As UserPreference = Me.Find(record.ID)
		Entities.DeleteObject(existing)
		' Returns True when SaveChanges reports at least one affected entry.
		Return Entities.SaveChanges() <> 0
	End Function

	Public Overrides Function Edit(ByVal id As Integer) As UserPreference
		' Edit rights are checked before anything is loaded; on failure the collected error
		' summary is raised as a validation exception.
		If SecurityValidations.HasEditRights(Me.CannotAddMessage, 0) Then
			Return Find(id)
		Else
			Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	Public Overrides Function Find(ByVal id As Integer) As UserPreference
		' ID 0 stands for a record not yet saved, so a blank entity is returned without querying.
		If id = 0 Then Return New UserPreference
		Compile_FindByID()
		Return _FindByID_Compiled.Invoke(Entities, id)
	End Function

	Public Function FindByPreferenceName(ByVal name As String, categoryName As String) As UserPreference
		' An empty name yields a blank, untracked preference. The name must not be Nothing,
		' because its Length is read.
		If name.Length = 0 Then
			Return New UserPreference
		Else
			Compile_FindByNameAndCategoryName()
			' Scoped to this repository's UserID, so only that user's preference is found; returns
			' Nothing when nothing matches.
			Return _FindByNameAndCategoryName_Compiled.Invoke(Entities, UserID, name, categoryName)
		End If
	End Function

	Public Function ListByCategory(ByVal categoryName As String) As List(Of UserPreference)
		Compile_ListByCategoryName()
		Return _ListByCategoryName_Compiled.Invoke(Entities, UserID, categoryName).ToList
	End Function

	Public Function IDListByCategory(ByVal categoryName As String) As List(Of Integer)
		Dim ids As New List(Of Integer)
		Compile_IDListByCategoryName()
		Return _IDListByCategoryName_Compiled.Invoke(Entities, UserID, categoryName).ToList
	End Function

	Public Function NameListByCategory(ByVal categoryName As String) As List(Of String)
		Dim names As New List(Of String)
		Compile_NameListByCategoryName()
		Return _NameListByCategoryName_Compiled.Invoke(Entities, UserID, categoryName).ToList
	End Function

	''' <summary>
	''' The userID parameter shadows the repository's UserID, so this lists the given user's
	''' preferences with their categories loaded.
	''' </summary>
	Public Function ListByUser(ByVal userID As Integer) As List(Of UserPreference)
		Compile_ListByUserID()
		Return _ListByUserID_Compiled.Invoke(Entities, userID).ToList
	End Function

	Public Sub SetPreference(ByVal preferenceName As String, ByVal preferenceValue As String, Optional ByVal categoryName As String = "")
		Try
			Dim rec As UserPreference
			' An empty category name means matching by name alone, in any category.
			If categoryName = "" Then
				Compile_FindByName()
				rec = _FindByName_Compiled.Invoke(Entities, UserID, preferenceName)
			Else
				Compile_FindByNameAndCategoryName()
				rec = _FindByNameAndCategoryName_Compiled.Invoke(Entities, UserID, preferenceName, categoryName)
			End If
			If Not rec Is Nothing Then
				' Only the tracked entity changes here; the new value is written when a later save
				' such as SavePreferences runs.
				rec.Value = preferenceValue
			Else
				' With an empty or unknown category name, CategoryIDByName returns 0, so the new
				' record gets category ID 0.
				Dim catID As Integer = CategoryIDByName(categoryName)
				' Create saves at once, unlike the update branch above.
				Create(New UserPreference() With {.CategoryID = catID, .Name = preferenceName, .UserID = UserID, .Value = preferenceValue})
			End If
		Catch ex As Exception
			Throw
		End Try
	End Sub

	''' <summary>
	''' Follows the same flow as SetPreference, but for the given user; the parameter shadows the
	''' repository's UserID.
	''' </summary>
	Public Sub SetPreferenceForUser(ByVal preferenceName As String, ByVal preferenceValue As String, UserID As String, Optional ByVal categoryName As String = "")
		Try
			Dim rec As UserPreference
			If categoryName = "" Then
				Compile_FindByName()
				rec = _FindByName_Compiled.Invoke(Entities, UserID, preferenceName)
			Else
				Compile_FindByNameAndCategoryName()
				rec = _FindByNameAndCategoryName_Compiled.Invoke(Entities, UserID, preferenceName, categoryName)
			End If
			If Not rec Is Nothing Then
				rec.Value = preferenceValue
			Else
				Dim catID As Integer = CategoryIDByName(categoryName)
				Create(New UserPreference() With {.CategoryID = catID, .Name = preferenceName, .UserID = UserID, .Value = preferenceValue})
			End If
		Catch ex As Exception
			Throw
		End Try
	End Sub

	Private Function CategoryIDByName(ByVal Name As String) As Integer
		' FirstOrDefault on an Integer projection returns 0 when no category has that name.
		Return Me.Entities.UserPreferenceCategories.Where(Function(e) e.Name = Name).Select(Function(e) e.ID).FirstOrDefault
	End Function

	Public Sub SavePreferences()
		' Persists pending changes, such as values set by SetPreference on existing records.
		Me.SaveChanges()
	End Sub

#Region "NonDeterministic"

	Public Overrides Function [New]() As UserPreference
		Return New UserPreference
	End Function

	Public Overrides Function Update(ByVal record As UserPreference) As UserPreference
		' Saves every pending change in the context and does not attach the record, so it persists
		' edits only on records this context already tracks.
		Me.SaveChanges()
		Return record
	End Function

	Public Function ShowCaseLoadSysOpt() As Boolean
		Dim data As New DatabaseUtilities(Me.Entities.Connection)
		' The option value, or 0 in its place, is converted with CBool, so 0 reads as False.
		Return CBool(Utilities.DefaultIfEmpty(data.GetSystemOption("OnlyShowMyCaseLoad"), 0))
	End Function

#End Region

End Class
