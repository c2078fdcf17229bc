''' <summary>
''' Manages school district vacation records, checking view or add rights before each read or new
''' record and throwing a ModelValidationException with the security error summary when they are
''' missing. The constructor builds a CAREDataRepository on the same EntityData and Username to
''' reach the school district repository, sets the permission messages, and installs a validator
''' that is given this repository so its overlap rule can call FindOverlappingVacations. Initialize
''' runs last, after the validator, object name and entity group are set.
''' </summary>
Public Class SchoolDistrictVacationRepository
	Inherits EntityListRepository(Of SchoolDistrictVacation)

	Public SchoolDistrictVacationValidator As SchoolDistrictVacationValidator
	Public SchoolDistrictRepository As SchoolDistrictRepository

	Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
		MyBase.New(EntityData, Username)

		Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
		SchoolDistrictRepository = CAREDataRepository.SchoolDistrictRepository

		ObjectName = "SchoolDistrictVacationForm"
		CannotAddMessage = "You do not have permission to add a new entry."
		CannotDeleteMessage = "You do not have permission to delete entries."
		CannotEditMessage = "You do not have permission to edit entries."
		CannotViewMessage = "You do not have permission to view entries."

		SchoolDistrictVacationValidator = New SchoolDistrictVacationValidator(Me)
		PrimaryValidator = SchoolDistrictVacationValidator

		EntityGroup = "SchoolDistrictVacations"

		Call Initialize()
	End Sub

	Public Overrides Function Find(ByVal id As Integer) As SchoolDistrictVacation
		If (SecurityValidations.HasViewRights(CannotViewMessage)) Then
			Return Entities.SchoolDistrictVacations.Include("SchoolDistrict").Where(Function(i) i.ID = id).FirstOrDefault
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	''' <summary>
	''' Returns other vacations in the same district whose date range intersects the record's,
	''' treating a missing date on either side as open-ended. For example, a record from 1 to 10
	''' March overlaps a stored 5 to 20 March entry (1 &lt;= 20 and 10 &gt;= 5) but not an 11 to 20
	''' March entry (10 &gt;= 11 fails).
	''' </summary>
	Public Function FindOverlappingVacations(ByVal record As SchoolDistrictVacation) As List(Of SchoolDistrictVacation)
		Dim StartDate = record.StartDate
		Dim StopDate = record.StopDate

		Dim VacationsList = From s In Entities.SchoolDistrictVacations Select s
		' Skipping the record's own ID keeps an edited vacation from clashing with its saved copy.
		VacationsList = VacationsList.Where(Function(s) (s.ID <> record.ID) And s.SchoolDistrictID = record.SchoolDistrictID)
		' With no start date on the record, no lower bound is applied, so every earlier vacation
		' in the district can match.
		If (StartDate.HasValue) Then
			VacationsList = VacationsList.Where(Function(s) (StartDate <= s.StopDate Or s.StopDate Is Nothing))
		End If
		If (StopDate.HasValue) Then
			VacationsList = VacationsList.Where(Function(s) (StopDate >= s.StartDate Or s.StartDate Is Nothing))
		End If

		Return VacationsList.ToList
	End Function

	Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of SchoolDistrictVacation)
		If (SecurityValidations.HasViewRights(CannotViewMessage)) Then
			' The default id of 0 still filters by district 0; only a negative id lists every
			' vacation, sorted by name.
			If id > -1 Then
				Return (From e In Entities.SchoolDistrictVacations.Include("SchoolDistrict")
						Where e.SchoolDistrictID = id
						Order By e.StartDate IsNot Nothing, e.StartDate Descending
						Select e).ToList
			Else
				Return (From e In Entities.SchoolDistrictVacations.Include("SchoolDistrict") Order By e.Name Select e).ToList
			End If
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

	Public Overloads Function [New](ByVal id As Integer?) As SchoolDistrictVacation
		If (SecurityValidations.HasAddRights(CannotAddMessage)) Then
			' id must have a value, because reading Value on an empty Nullable throws.
			Dim SchoolDistrict = SchoolDistrictRepository.Find(id.Value)
			Return New SchoolDistrictVacation With {.SchoolDistrictID = id, .SchoolDistrict = SchoolDistrict}
		Else
			Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
		End If
	End Function

End Class
