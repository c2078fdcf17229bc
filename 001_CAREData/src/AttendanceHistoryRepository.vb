' Manages attendance history records on top of a generic secure-record base class. Each create,
' find, edit and delete call is gated on the rights loaded for the "AttendanceHistoryForm" object,
' and a failed check throws a ModelValidationException carrying the validator's error summary. The
' constructor must run first, since it loads those rights and builds the validators that every
' guarded method reads. Beyond the basic record operations, it builds display rows that pair each
' attendance item with its detail items and any absence covering that day. It also narrows form
' rights by family and provider data restrictions, fills lookup lists for the form, and clears a
' range of history through a stored procedure.
Imports System.Data.Entity.Core.EntityClient

Public Class AttendanceHistoryRepository
	Inherits SecureRecordRepository(Of AttendanceHistoryItem)
	''' <summary>
	''' The order of steps matters: ObjectName must be set before FindObjectRights reads it, and
	''' Rights must be loaded before the SecurityValidator is built from it. Both validators are
	''' then registered in the inherited Validators collection.
	''' </summary>
	Public Sub New(ByRef EntityData As CAREEntities, Username As String)
		MyBase.New(EntityData, Username)
		' The helper repository is built on the same entity context and user name passed in here,
		' and ReturnDetail_Daily reaches the 8501 queue lookup through it.
		CAREDataRepository = New CAREDataRepository(EntityData, Username)
		ObjectName = "AttendanceHistoryForm"
		CannotAddMessage = "You do not have permission to add a new attendance history record."
		CannotDeleteMessage = "You do not have permission to delete attendance history records."
		CannotEditMessage = "You do not have permission to edit attendance history records."
		CannotViewMessage = "You do not have permission to view attendance history records."

		' These rights are loaded once, for the general form object. ReturnSecurityRights works on
		' a local variable of the same name, so it never reassigns this field.
		Rights = SecurityRepository.FindObjectRights(ObjectName)
		SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")

		CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")


		Validators.Add(SecurityValidations)
		Validators.Add(CustomPropertiesValidations)
	End Sub

	''' <summary>
	''' The item is added and saved at once, and the same instance is returned after the save.
	''' </summary>
	Public Overrides Function Create(AttendanceHistoryItem As AttendanceHistoryItem) As AttendanceHistoryItem
		If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
			Entities.AddToAttendanceHistoryItems(AttendanceHistoryItem)
			Entities.SaveChanges()

			Return AttendanceHistoryItem
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' The record is reloaded by ID through Find, which checks view rights, so a caller needs both
	''' delete and view rights. The result is True when SaveChanges reports at least one affected
	''' entry.
	''' </summary>
	Public Overrides Function Delete(AttendanceHistoryItem As AttendanceHistoryItem) As Boolean
		If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
			Dim existing As AttendanceHistoryItem

			existing = Find(AttendanceHistoryItem.ID)
			Entities.DeleteObject(existing)
			Return Entities.SaveChanges <> 0
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' Works the same way as Delete but takes only the key, so a caller can delete a record without
	''' holding a loaded item.
	''' </summary>
	Public Function DeleteDaily(AttendanceID As Integer) As Boolean
		If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
			Dim existing As AttendanceHistoryItem

			existing = Find(AttendanceID)
			Entities.DeleteObject(existing)
			Return Entities.SaveChanges <> 0
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' Only checks edit rights and then loads the record through Find, so view rights are needed
	''' too; nothing is changed here.
	''' </summary>
	Public Overrides Function Edit(id As Integer) As AttendanceHistoryItem
		If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
			Return Find(id)
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' Returns an empty, unsaved item; nothing reaches the context until Create is called.
	''' </summary>
	Public Overrides Function [New]() As AttendanceHistoryItem
		If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
			Return New AttendanceHistoryItem()
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' The child is queried, and First throws if no child has childID. The provider is not queried;
	''' instead a stub carrying only its ID is attached to the "Providers" set, so the relationship
	''' can be saved without loading the provider row. If the context already tracks a provider with
	''' that key, AttachTo throws.
	''' </summary>
	Public Overloads Function [New](childID As Integer?, providerID As Integer?) As AttendanceHistoryItem
		If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
			Dim result As New AttendanceHistoryItem
			result.Child = (From c In Entities.Children
							Where c.ID = childID
							Select c).First
			Dim attachedProvider = New Provider With {.ID = providerID}
			Entities.AttachTo("Providers", attachedProvider)
			result.Provider = attachedProvider

			Return result
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' No values are copied from the argument. SaveChanges stores whatever changes the context
	''' already tracks, so the item must come from this repository's context (for example via Edit)
	''' and be modified in place.
	''' </summary>
	Public Overrides Function Update(AttendanceHistoryItem As AttendanceHistoryItem) As AttendanceHistoryItem
		If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
			Entities.SaveChanges()

			Return AttendanceHistoryItem
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' An ID of 0 yields a fresh, unsaved item instead of a query. Any other ID that matches no
	''' record returns Nothing.
	''' </summary>
	Public Overrides Function Find(id As Integer) As AttendanceHistoryItem
		If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
			If id = 0 Then
				Dim result As New AttendanceHistoryItem
				Return result
			Else
				Return Entities.AttendanceHistoryItems.Where(Function(s) s.ID = id).Select(Function(s) s).FirstOrDefault
			End If
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' The view argument picks the form object: 1 selects the daily form, and any other value,
	''' including Nothing, selects the general form. Each right is then narrowed by And with the
	''' data-restriction checks. For example, if the form grants add but the family check denies it,
	''' CanAdd ends False; a right the form denies can never be switched on here.
	''' </summary>
	Public Function ReturnSecurityRights(ChildID As Integer?, ProviderID As Integer?, view As Integer?) As SecurityRight
		Dim formObjectName As String
		If view = 1 Then
			formObjectName = "AttendanceHistoryForm_daily"
		Else
			formObjectName = "AttendanceHistoryForm"
		End If
		Dim Rights As SecurityRight
		Rights = SecurityRepository.FindObjectRights(formObjectName)
		Dim child = Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault
		' These are inherited fields, so their values stay on the repository after the call. A
		' child that is not found gives 0, which skips the family checks.
		UserFamilyID = If(child Is Nothing, 0, child.FamilyID)
		UserProviderID = Utilities.DefaultIfEmpty(ProviderID, 0)

		' Family checks pass 0 as the third argument and provider checks pass 1; both sets run
		' only when their ID is nonzero.
		If UserFamilyID <> 0 Then
			Dim familyCanView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
			Dim familyCanAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
			Dim familyCanEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
			Dim familyCanDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
			Rights.CanView = Rights.CanView And familyCanView
			Rights.CanAdd = Rights.CanAdd And familyCanAdd
			Rights.CanEdit = Rights.CanEdit And familyCanEdit
			Rights.CanDelete = Rights.CanDelete And familyCanDelete
		End If

		If UserProviderID <> 0 Then
			Dim providerCanView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 1, UserProviderID)
			Dim providerCanAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)
			Dim providerCanEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID)
			Dim providerCanDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, UserProviderID)
			Rights.CanView = Rights.CanView And providerCanView
			Rights.CanAdd = Rights.CanAdd And providerCanAdd
			Rights.CanEdit = Rights.CanEdit And providerCanEdit
			Rights.CanDelete = Rights.CanDelete And providerCanDelete
		End If

		Return Rights
	End Function

	Public Function ReturnDetail(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As List(Of AttendanceHistoryDisplay)
		' All four criteria are required. With nullable operands, And yields False or Nothing when
		' any part is missing, and If treats Nothing as False. For example, childID = 5 with
		' providerID = Nothing gives False, so an empty list is returned.
		Dim criteriaEntered As Boolean? =
			childID.HasValue And childID > 0 And
			providerID.HasValue And providerID > 0 And
			startDate.HasValue And
			stopDate.HasValue

		If criteriaEntered Then
			Dim result As New List(Of AttendanceHistoryDisplay)
			' The Include calls eager-load the navigation properties the display needs in the same
			' query. The date range is inclusive at both ends.
			Dim attendanceHistoryAndDetail = (From att In Entities.AttendanceHistoryItems.Include("Child").Include("Provider").Include("CareTime").Include("PaymentType").Include("AttendanceHistoryDetailItems.Programs").Include("AttendanceHistoryDetailItems.Classrooms")
											  Where att.Child.ID = childID And att.Provider.ID = providerID And att.AttendanceDate <= stopDate And att.AttendanceDate >= startDate
											  Select AttendanceHistoryItem = att, att.AttendanceHistoryDetailItems)

			For Each ahd In attendanceHistoryAndDetail
				Dim ahItem = ahd.AttendanceHistoryItem
				Dim ahdDetail As List(Of AttendanceHistoryDetailItem)
				If ahd.AttendanceHistoryDetailItems.Count > 0 Then
					ahdDetail = ahd.AttendanceHistoryDetailItems.ToList
				Else
					ahdDetail = New List(Of AttendanceHistoryDetailItem)
				End If
				Dim absence As ChildAbsence
				Dim absenceTypeID As Integer = 0
				Dim absenceTypeName As String = "Not Absent"
				' One extra query runs per attendance row. The first absence whose start-to-stop
				' period covers the attendance date supplies the type; with none, the row keeps
				' type 0 and "Not Absent".
				absence = Entities.ChildAbsences.Include("AbsenceType").Where(Function(c) c.ChildID = ahItem.ChildID).Where(Function(s) s.StartDate <= ahItem.AttendanceDate).Where(Function(sd) sd.StopDate >= ahItem.AttendanceDate).FirstOrDefault

				If Not absence Is Nothing Then
					absenceTypeID = absence.AbsenceTypeID
					absenceTypeName = absence.AbsenceTypeName
				End If

				result.Add(New AttendanceHistoryDisplay(ahItem, ahdDetail, absenceTypeID, absenceTypeName))
			Next

			' The rows are sorted in memory, because the query itself has no ordering.
			Return result.OrderBy(Function(e) e.Attendance.AttendanceDate).ToList
		Else
			Return New List(Of AttendanceHistoryDisplay)
		End If
	End Function

	Public Function ReturnDetail_Daily(
	 ChildID As Integer?,
	 ProviderID As Integer?,
	 ClassroomID As Integer?,
	 AttendanceDate As Date?) As List(Of AttendanceHistoryDisplay)
		' Only the provider and the date are required here. A null ChildID matches every child at
		' that provider on that day.
		Dim criteriaEntered As Boolean? =
			ProviderID.HasValue And ProviderID > 0 And
			AttendanceDate.HasValue

		' Turning Nothing into 0 lets both the query filter and the later ClassroomID > 0 test
		' treat a missing classroom as all classrooms.
		ClassroomID = If(ClassroomID Is Nothing, 0, ClassroomID)
		'one Attendance with a date would create multiple rows
		'if there was more than one detail, remove this and
		'move the criteria to the query

		If criteriaEntered Then
			Dim result As New List(Of AttendanceHistoryDisplay)
			' The child's first and last names are projected next to the attendance item and
			' copied onto it in the loop below as display fields. The detail filter runs inside
			' the projection.
			Dim attendanceHistoryAndDetail = (From att In Entities.AttendanceHistoryItems.Include("Child").Include("Provider").Include("CareTime").Include("PaymentType").Include("AttendanceHistoryDetailItems.Programs").Include("AttendanceHistoryDetailItems.Classrooms")
											  Where (att.ChildID = ChildID Or ChildID Is Nothing) And att.ProviderID = ProviderID And att.AttendanceDate = AttendanceDate
											  Select ChildFirstName = att.Child.FirstName, ChildLastName = att.Child.LastName,
											   AttendanceHistoryItem = att, AttendanceHistoryDetailItems = (From e In att.AttendanceHistoryDetailItems
																											 Where e.ClassroomID = ClassroomID Or ClassroomID = 0))

			For Each ahd In attendanceHistoryAndDetail
				Dim childFirstName = ahd.ChildFirstName
				Dim childlastName = ahd.ChildLastName
				Dim ahItem As AttendanceHistoryItem = ahd.AttendanceHistoryItem
				ahd.AttendanceHistoryItem.ChildFirstName = childFirstName
				ahd.AttendanceHistoryItem.ChildLastName = childlastName
				' When a classroom is chosen, an attendance with no detail in that classroom is
				' left out entirely. Without a classroom, every attendance is kept, even one with
				' no details.
				If ClassroomID > 0 Then
					Dim attendanceDetail As List(Of AttendanceHistoryDetailItem)
					If ahd.AttendanceHistoryDetailItems.Count > 0 Then
						attendanceDetail = (From e In ahd.AttendanceHistoryDetailItems
											Where e.ClassroomID = ClassroomID Or ClassroomID = 0).ToList
						Dim absence As ChildAbsence
						Dim absenceTypeID As Integer = 0
						Dim absenceTypeName As String = "Not Absent"
						absence = Entities.ChildAbsences.Include("AbsenceType").Where(Function(c) c.ChildID = ahItem.ChildID).Where(Function(s) s.StartDate <= ahItem.AttendanceDate).Where(Function(sd) sd.StopDate >= ahItem.AttendanceDate).FirstOrDefault

						If Not absence Is Nothing Then
							absenceTypeID = absence.AbsenceTypeID
							absenceTypeName = absence.AbsenceTypeName
						End If

						result.Add(New AttendanceHistoryDisplay(ahItem, attendanceDetail, absenceTypeID, absenceTypeName))
					End If
				Else
					Dim attendanceDetail As List(Of AttendanceHistoryDetailItem)
					If ahd.AttendanceHistoryDetailItems.Count > 0 Then
						attendanceDetail = ahd.AttendanceHistoryDetailItems.ToList
					Else
						attendanceDetail = New List(Of AttendanceHistoryDetailItem)
					End If
					Dim absence As ChildAbsence
					Dim absenceTypeID As Integer = 0
					Dim absenceTypeName As String = "Not Absent"
					absence = Entities.ChildAbsences.Include("AbsenceType").Where(Function(c) c.ChildID = ahItem.ChildID).Where(Function(s) s.StartDate <= ahItem.AttendanceDate).Where(Function(sd) sd.StopDate >= ahItem.AttendanceDate).FirstOrDefault

					If Not absence Is Nothing Then
						absenceTypeID = absence.AbsenceTypeID
						absenceTypeName = absence.AbsenceTypeName
					End If
					result.Add(New AttendanceHistoryDisplay(ahItem, attendanceDetail, absenceTypeID, absenceTypeName))

				End If

			Next
			' Each built row's child is checked against the 8501 queue for the requested date; any
			' queued entry sets IsLockedBy8501 to 1, otherwise 0. This costs one lookup per row.
			For Each display As AttendanceHistoryDisplay In result
				Dim ObjtList = CAREDataRepository._8501QueueRepository.ListByChildAttendance(display.Attendance.ChildID, AttendanceDate)
				display.Attendance.IsLockedBy8501 = If(ObjtList.Count > 0, 1, 0)
			Next
			Return result

		Else
			Return New List(Of AttendanceHistoryDisplay)
		End If
	End Function

	Public Function ChildName(childID As Integer?) As String
		' Returns "First Last" for a matching child. A missing or non-positive ID, or no match,
		' gives an empty string.
		Dim childIsSelected As Boolean? = childID.HasValue And childID > 0

		If childIsSelected Then
			Return If((From c In Entities.Children
					Where c.ID = childID
					Select c.FirstName & " " & c.LastName).FirstOrDefault, "")
		Else
			Return ""
		End If
	End Function

	Public Function ProviderName(providerID As Integer?) As String
		' Follows the same pattern as ChildName: a missing or non-positive ID, or no match, gives
		' an empty string.
		Dim providerIsSelected As Boolean? = providerID.HasValue And providerID > 0

		If providerIsSelected Then
			Return If((From c In Entities.Providers
					Where c.ID = providerID
					Select c.Name).FirstOrDefault, "")
		Else
			Return ""
		End If
	End Function

	Public Function Providers(childID As Integer?, startDate As Date?, stopDate As Date?) As List(Of Provider)
		' Lists providers that have a schedule for the child overlapping the inclusive
		' startDate-to-stopDate range; a null schedule start or stop counts as open-ended. For
		' example, a schedule with no start whose stop equals startDate still matches. Distinct
		' collapses several schedules with the same provider into one entry.
		Dim criteriaEntered As Boolean? =
			childID.HasValue And childID > 0 And
			startDate.HasValue And
			stopDate.HasValue
		Dim result As New List(Of Provider)

		If criteriaEntered Then
			Dim providerList = (From p In Entities.Providers
								Join s In Entities.Schedules
									On p.ID Equals s.Provider.ID
								Where
									s.Child.ID = childID And (s.StartDate <= stopDate Or s.StartDate Is Nothing) And
									(s.StopDate >= startDate Or s.StopDate Is Nothing)
								Select p.ID, p.Name).Distinct.OrderBy(Function(n) n.Name).ToList

			' These new Provider objects are never added to or attached to the context, so
			' changing them saves nothing.
			For Each p In providerList
				'
				' create this instead of selecting a provider
				' the view doesn't like an attached object (Provider)
				'
				result.Add(New Provider With {.ID = p.ID,
						.Name = p.Name})
			Next

		End If
		Return result
	End Function

	Public Function PaymentTypes() As List(Of PaymentType)
		Return (From pt In Entities.PaymentTypes
				Select pt).ToList
	End Function

	''' <summary>
	''' The codes are compared as strings, so the range is lexical: "04" falls inside it, while "4"
	''' does not, because "4" sorts after "06".
	''' </summary>
	Public Function CareTimes() As List(Of CareTime)
		Return (From ct In Entities.CareTimes
				Where ct.Code >= "03" And ct.Code <= "06"
				Select ct).OrderBy(Function(c) c.Code).ToList
	End Function

	''' <summary>
	''' Only active absence types are returned, sorted by name.
	''' </summary>
	Public Function AbsenceTypes() As List(Of AbsenceType)
		Return (From ab In Entities.AbsenceTypes
				Where ab.Inactive = False
				Select ab).OrderBy(Function(n) n.Name).ToList
	End Function

	Public Function Programs() As List(Of Program)
		Return (From p In Entities.Programs
				Select p).OrderBy(Function(n) n.Name).ToList
	End Function

	Public Function Classrooms(providerID As Integer?) As List(Of Classroom)
		' A missing provider returns an empty list without querying the database.
		If Not providerID.HasValue Then
			Return New List(Of Classroom)
		Else
			Return (From c In Entities.Classrooms
					Where c.Provider.ID = providerID
					Select c).OrderBy(Function(n) n.Name).ToList
		End If
	End Function

	'
	' attendance + certificatecare history
	'
	Public Function Clear(childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As Boolean
		' Runs the stored procedure sdelAttendanceHistory with the four criteria and the current
		' user ID. It returns True when the procedure's result is nonzero.
		Dim parameters As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)
		parameters.Add(New SqlClient.SqlParameter("@criChildID", childID))
		parameters.Add(New SqlClient.SqlParameter("@criProviderID", providerID))
		parameters.Add(New SqlClient.SqlParameter("@criStartDate", startDate))
		parameters.Add(New SqlClient.SqlParameter("@criStopDate", stopDate))
		parameters.Add(New SqlClient.SqlParameter("@criUserID", UserID))

		' The context's connection is cast to EntityConnection so DatabaseUtilities can run the
		' procedure against the same database; a connection of any other type makes CType throw.
		Dim dbASecurity = New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
		Return (dbASecurity.ExecuteProcedure("sdelAttendanceHistory", parameters.ToArray) <> 0)
	End Function

	Public Function ReturnDay(attendanceID As Integer) As AttendanceHistoryDisplay
		' First throws when no attendance has this ID. Unlike ReturnDetail, there is no absence
		' lookup and no rights check here, and the detail items' Programs and Classrooms are not
		' included.
		Dim attendanceHistoryAndDetail = (From att In Entities.AttendanceHistoryItems.Include("Child").Include("Provider").Include("CareTime").Include("PaymentType")
										  Where att.ID = attendanceID
										  Select AttendanceHistoryItem = att, att.AttendanceHistoryDetailItems).First
		Dim ahd = attendanceHistoryAndDetail
		Dim ahdDetail As List(Of AttendanceHistoryDetailItem)
		If ahd.AttendanceHistoryDetailItems.Count > 0 Then
			ahdDetail = ahd.AttendanceHistoryDetailItems.ToList
		Else
			ahdDetail = New List(Of AttendanceHistoryDetailItem)
		End If

		Dim attDisplay As New AttendanceHistoryDisplay
		attDisplay.Attendance = CType(ahd.AttendanceHistoryItem, AttendanceHistoryItem)
		attDisplay.AttendanceDetailList = ahdDetail

		Return attDisplay
	End Function

	Public Function AccountingClosingDateOption() As Date
		' Reads the "AccountClosingDate" system option. A Nothing result from DefaultIfEmpty
		' becomes Date.MinValue under the Date return type.
		Dim dbU = New DatabaseUtilities(CType(Entities.Connection, EntityConnection))
		Return Utilities.DefaultIfEmpty(dbU.GetSystemOption("AccountClosingDate"), Nothing)
	End Function

End Class
