' Holds the data access and save-time checks for a child's school records. The repository extends
' the generic entity-list repository: before each create, update or delete it looks up the
' record's child so that its division and family values match that child, and Find and List check
' view rights before eager-loading school, district and track data. The validator runs its field
' rules on each save, and one rule calls back into the repository to ask the database whether the
' dates overlap another school entry for the same child. Two system options decide whether a
' school entry is required from a given age.
Imports CAREData.ModelValidation
Imports System.ComponentModel.DataAnnotations
Imports System.Data.SqlClient

Public Class ChildSchoolRepository
  Inherits EntityListRepository(Of ChildSchool)

  Public ChildSchoolValidations As ChildSchoolValidator

  Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal childID As Integer = 0)
    MyBase.New(EntityData, Username)
    CAREDataRepository = New CAREDataRepository(EntityData, Username)
    ObjectName = "ChildSchool"
    CannotAddMessage = "You do not have permission to add a new child school record."
    CannotDeleteMessage = "You do not have permission to delete child school records."
    CannotEditMessage = "You do not have permission to edit child school records."
    CannotViewMessage = "You do not have permission to view child school records."

    ' The validator receives this repository so that its overlap rule can query through it, and
    ' the same instance becomes the primary validator.
    ChildSchoolValidations = New ChildSchoolValidator(Me)
    PrimaryValidator = ChildSchoolValidations
    EntityGroup = "ChildSchools"
    ' If no child has this ID, including the default of 0, the division and family values stay as
    ' they were.
    SetFamilyDivisionID(childID)
    Initialize()
  End Sub

  Public Overrides Function Create(record As ChildSchool) As ChildSchool
    ' Each write first sets the division and family values from the record's own child, then hands
    ' off to the base operation.
    SetFamilyDivisionID(record.ChildID)
    Return MyBase.Create(record)
  End Function

  Public Overrides Function Delete(record As ChildSchool) As Boolean
    SetFamilyDivisionID(record.ChildID)
    Return MyBase.Delete(record)
  End Function

  Public Overrides Function Find(id As Integer) As ChildSchool
    ' Missing view rights raise ModelValidationException carrying the security error summary
    ' instead of returning an empty result.
    If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
      ' Returns Nothing when no record has the ID; only Find also loads the school hour lookup.
      Return (From e In Entities.ChildSchools.Include("School").Include("School.SchoolDistrict").Include("SchoolTrack").Include("tlkpSchoolHour")
        Where e.ID = id
        Select e).FirstOrDefault
    Else
      Throw New ModelValidationException(SecurityValidations.ErrorSummary)
    End If
  End Function

  Public Overrides Function List(Optional ByVal parentId As Integer = 0) As List(Of ChildSchool)
    If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
      ' Ordered newest first by start date, with ties broken by the later stop date.
      Return (From e In Entities.ChildSchools.Include("School").Include("School.SchoolDistrict").Include("SchoolTrack")
        Where e.ChildID = parentId
        Order By e.StartDate Descending,
                 e.StopDate Descending
        Select e).ToList()

    Else
      Throw New ModelValidationException(SecurityValidations.ErrorSummary)
    End If
  End Function

  Public Overrides Function Update(record As ChildSchool) As ChildSchool
    SetFamilyDivisionID(record.ChildID)
    Return MyBase.Update(record)
  End Function

  Function SchoolTracks(SchoolID As Integer) As List(Of SchoolTrack)
    ' Inactive tracks are left out, and no rights check is made here.
    Return (From st In Entities.SchoolTracks
            Where st.School.ID = SchoolID And st.Inactive = False
            Select st).ToList
  End Function

  Function SchoolHours(SchoolID As Integer) As List(Of SchoolHour)
    Return (From st In Entities.SchoolHours
            Where st.SchoolID = SchoolID
            Select st).ToList
  End Function

  Private Sub SetFamilyDivisionID(childID As Integer)
    Dim c = (From e In Entities.Children.Include("Family")
      Where e.ID = childID
      Select e).FirstOrDefault
    ' An unknown child leaves the earlier division and family values unchanged.
    If c IsNot Nothing Then
      Me.familyDivisionID = c.Family.DivisionID
      UserFamilyID = c.FamilyID
    End If
  End Sub

  Function DateRangeOverlap(StartDate As String, StopDate As String, ByVal ID As Integer, ByVal ChildID As Integer) As Integer
    ' An empty string becomes a null date, and in VB a Nothing string also equals "", so both
    ' become null; any other text goes through CDate, which throws if it cannot be parsed.
    Dim dStartDate As Date? = If(StartDate = "", CType(Nothing, Date?), CDate(StartDate))
    Dim dStopDate As Date? = If(StopDate = "", CType(Nothing, Date?), CDate(StopDate))

    ' FirstOrDefault yields 0 when the database call returns no rows; the overlap rule treats only
    ' 1 as a conflict.
    Return (Entities.ValidateSchoolDates(ChildID, If(dStartDate = Nothing, Nothing, dStartDate), If(dStopDate = Nothing, Nothing, dStopDate), ID)).FirstOrDefault
  End Function

  Function RequireChildSchoolEntry() As Integer
    Dim dbUtilities = New DatabaseUtilities(Entities.Connection)
    ' A missing or empty option counts as 0, meaning not required.
    Return Utilities.DefaultIfEmpty(dbUtilities.GetSystemOption("RequireChildSchool"), 0)

  End Function

  Function RequireChildSchoolAge() As Integer
    Dim dbUtilities = New DatabaseUtilities(Entities.Connection)
    Return Utilities.DefaultIfEmpty(dbUtilities.GetSystemOption("RequireChildSchoolAge"), 0)

  End Function

  ''' <summary>
  ''' Returns the configured age only when the option is 1, the child has no school entry yet and is
  ''' older than that age; otherwise 0. For example, with an age of 5, a child aged 6.2 gives 5, and
  ''' a child aged 4 gives 0.
  ''' </summary>
  Function RequireChildSchoolEntryAge(ByVal childId As Integer) As Integer
    Dim RequireEntry = RequireChildSchoolEntry()
    Dim cs = (From e In Entities.ChildSchools
              Where e.ChildID = childId
              Select e).FirstOrDefault()
    Dim c = (From e In Entities.Children
              Where e.ID = childId
              Select e).FirstOrDefault
    Dim childBirthDay As Date = If(c Is Nothing, Nothing, c.BirthDate)
    Dim childAge As Decimal = Utilities.CalculateAge(childBirthDay)
    Dim RequireAgeValue As Integer = 0

    If RequireEntry = 1 AndAlso cs Is Nothing Then
      RequireAgeValue = RequireChildSchoolAge()
      If childAge <= RequireAgeValue Then
        RequireAgeValue = 0
      End If
    End If
    Return RequireAgeValue
  End Function

End Class

Public Class ChildSchoolValidator
  Inherits ValidatorBase
  Implements ICustomEntityValidator(Of ChildSchool)

  Private repository As ChildSchoolRepository
  Private school As ChildSchool

  Public Sub New(ByRef repository As ChildSchoolRepository)
    IsValid = True
    Validations = New List(Of ValidationBase)
    Me.repository = repository

    Validations.Add(New Validations.ValidateDate("StartDate", "The start date you entered is invalid."))
    Validations.Add(New Validations.ValidateDate("StopDate", "The stop date you entered is invalid."))

    Validations.Add(New Validations.ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
    ' The message is left empty because the rule builds its own message from the dates.
    Validations.Add(New ValidateDateRangeOverlap("StartDate", "StopDate", "", Me.repository))
    Validations.Add(New Validations.ValidateNotEmptyListItem("SchoolID", "You must select a school."))
  End Sub

  Public Function Validate(ByRef eligibilityToValidate As ChildSchool) As Boolean Implements ICustomEntityValidator(Of ChildSchool).Validate
    school = eligibilityToValidate
    Me.IsValid = True

    ' Every rule runs even after one fails, so each failing rule can set its own message.
    For Each validation In Validations
      If validation.Validate(Me.school) = False Then
        Me.IsValid = False
      End If
    Next

    Return Me.IsValid
  End Function

  Public Class ValidateDateRangeOverlap
    Inherits ValidationRangeBase
    Private repository As ChildSchoolRepository

    Sub New(ByVal _field As String, ByVal _comparisonField As String, ByVal _errorMessage As String, ByRef repository As ChildSchoolRepository)
      ' Server scope, since the check needs a database query.
      MyBase.New(_field, _comparisonField, _errorMessage, ValidationScope.Server)
      Me.repository = repository
    End Sub

    Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
      Dim startDate As String = GetValue(dataObject, Field)
      Dim stopDate As String = GetValue(dataObject, ComparisonField)
      ' The raw date strings are used for the query; the midnight text is removed afterwards and
      ' only for the message.
      Dim result = repository.DateRangeOverlap(Utilities.DefaultIfEmpty(startDate, Nothing), Utilities.DefaultIfEmpty(stopDate, Nothing), dataObject.ID, dataObject.ChildID)
      If stopDate <> Nothing Then
        ' A value such as "3/1/2020 12:00:00 AM" is shown as just its date part.
        stopDate = stopDate.Replace("12:00:00 AM", "")
      End If
      If startDate <> "" Then
        startDate = startDate.Replace("12:00:00 AM", "")
      End If
      ' Any result other than 1, including 0 for no rows, passes.
      If result = 1 Then
        Me.Message = "A school entry is already in effect for the dates " + Utilities.DefaultIfEmpty(startDate, "(blank start date)") + " to " + Utilities.DefaultIfEmpty(stopDate, "(blank stop date)") + "."
        Me.IsValid = False
      Else
        Me.IsValid = True
      End If
      Return Me.IsValid
    End Function

  End Class

End Class
