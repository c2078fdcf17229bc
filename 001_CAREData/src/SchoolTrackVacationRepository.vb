' Stores school track vacations through Entity Framework and checks them before they are saved or
' deleted. SchoolTrackVacationRepository wraps the base list repository with view, add and delete
' rights checks, and refuses to create or update vacations on tracks that are linked to a
' template. SchoolTrackVacationValidator runs date checks and an overlap check that calls back
' into the repository's DateRangeOverlap query. SchoolTrackVacationDeletionValidator is built on
' each Delete call and blocks removal of vacations tied to a vacation template.
Imports System.Data.Entity.Core.Objects
Imports System.Linq
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports log4net

Public Class SchoolTrackVacationRepository
    Inherits EntityListRepository(Of SchoolTrackVacation)
    ''' <summary>
    ''' Primary validator built in the constructor; it receives this repository so its overlap rule
    ''' can query the same entity set.
    ''' </summary>
    Public SchoolTrackVacationValidator As SchoolTrackVacationValidator
    ''' <summary>
    ''' Obtained from a CAREDataRepository that shares this repository's EntityData and Username;
    ''' used to load the parent track in New and Create.
    ''' </summary>
    Public SchoolTrackRepository As SchoolTrackRepository
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        SchoolTrackRepository = CAREDataRepository.SchoolTrackRepository()
        ObjectName = "SchoolTrackVacationForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        SchoolTrackVacationValidator = New SchoolTrackVacationValidator(Me)
        PrimaryValidator = SchoolTrackVacationValidator
        EntityGroup = "SchoolTrackVacations"
        Initialize()
    End Sub

    ''' <summary>
    ''' Eager-loads the track and template navigations so callers such as Update can read
    ''' record.SchoolTrack; returns Nothing when no row has the id.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As SchoolTrackVacation
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.SchoolTrackVacations.Include("SchoolTrack").Include("SchoolTrackVacationTemplate").Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The default id of 0 filters on SchoolTrackID = 0; only a negative id returns vacations for
    ''' every track.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of SchoolTrackVacation)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            If id > -1 Then
                ' OrderBy on a Boolean sorts False before True, so rows whose StartDate equals
                ' Nothing come first, then the rest by newest start date.
                Return (Entities.SchoolTrackVacations.Include("SchoolTrack").Include("SchoolTrackVacationTemplate").Where(Function(i) i.SchoolTrackID = id).OrderBy(Function(e) e.StartDate <> Nothing).ThenByDescending(Function(n) n.StartDate)).ToList
            Else
                Return (Entities.SchoolTrackVacations.Include("SchoolTrack").Include("SchoolTrackVacationTemplate").OrderByDescending(Function(n) n.StartDate)).ToList
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Builds an unsaved vacation already pointed at its track, for a blank form; nothing is added
    ''' to the context here.
    ''' </summary>
    Public Overloads Function [New](id As Integer?) As SchoolTrackVacation
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Dim schoolTrack As SchoolTrack = SchoolTrackRepository.Find(id)
            Return New SchoolTrackVacation() With {.SchoolTrackID = id, .SchoolTrack = schoolTrack}
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' A vacation may only be added when the parent track has no template link, meaning a template
    ''' ID of 0 or Nothing; otherwise the base Create is never reached.
    ''' </summary>
    Public Overrides Function Create([record] As SchoolTrackVacation) As SchoolTrackVacation
        Dim schoolTrack = SchoolTrackRepository.Find(record.SchoolTrackID)
        If schoolTrack.SchoolTrackTemplateID = 0 Or schoolTrack.SchoolTrackTemplateID Is Nothing Then
            Return MyBase.Create(record)
        Else
            Throw New ModelValidationException("This school track is linked to a track template.  Please remove the link to the template before adding a new vacation.")
        End If
    End Function
    ''' <summary>
    ''' Reads the template link from record.SchoolTrack, so that navigation must already be
    ''' populated, as Find's Include provides.
    ''' </summary>
    Public Overrides Function Update([record] As SchoolTrackVacation) As SchoolTrackVacation
        If record.SchoolTrack.SchoolTrackTemplateID = 0 Or record.SchoolTrack.SchoolTrackTemplateID Is Nothing Then
            Return MyBase.Update(record)
        Else
            Throw New ModelValidationException("This school track is linked to a track template.  Please remove the link to the template before modifying a vacation.")
        End If
    End Function
    Public Overrides Function Delete([record] As SchoolTrackVacation) As Boolean
        ' Created fresh on each call and registered in Validators before the rights check, so it
        ' is added even when rights are denied.
        Dim validator As New SchoolTrackVacationDeletionValidator(Me)
        Validators.Add(validator)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' The deletion rule runs only after delete rights pass, and SaveChanges commits the
            ' removal at once.
            If validator.Validate(record) Then
                Entities.DeleteObject(record)
                SaveChanges()
                Return True
            Else
                Throw New ModelValidationException(validator.Message)
            End If
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Both dates arrive as strings; in VB a Nothing string compares equal to "", so either form
    ''' leaves that date null and the method returns False without querying.
    ''' </summary>
    Function DateRangeOverlap(StartDate As String, StopDate As String, SchoolTrackID As Integer, ID As Integer) As Boolean
        Dim newStartDate As Date? = If(StartDate = "", CType(Nothing, Date?), CType(StartDate, Date))
        Dim newStopDate As Date? = If(StopDate = "", CType(Nothing, Date?), CType(StopDate, Date))
        Dim matches As Boolean = False
        If newStartDate IsNot Nothing And newStopDate IsNot Nothing Then
            ' Ranges overlap when each one starts on or before the other's end. The comparisons
            ' are inclusive, so a new range ending on day 10 overlaps an existing one starting on
            ' day 10. An existing vacation with no stop or start date counts as open on that side.
            ' Excluding the record's own ID stops an edited vacation from matching itself.
            matches = (From s In Entities.SchoolTrackVacations
                       Where s.SchoolTrackID = SchoolTrackID And s.ID <> ID And (newStartDate <= s.StopDate Or s.StopDate = Nothing) And (newStopDate >= s.StartDate Or s.StartDate = Nothing)).ToList.Count > 0
        End If
        Return matches
    End Function

End Class
Public Class SchoolTrackVacationValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolTrackVacation)
    Private repository As SchoolTrackVacationRepository
    Private entityRecord As SchoolTrackVacation
    Public Sub New(ByRef repository As SchoolTrackVacationRepository)
        MyBase.New
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateDate("StopDate", "The stop date entered is invalid."))
        Validations.Add(New ValidateDate("StartDate", "The start date entered is invalid."))
        ' Passes an empty message; ValidateDateRangeOverlap sets its own Message when an overlap
        ' is found.
        Validations.Add(New ValidateDateRangeOverlap("StartDate", "StopDate", "", Me.repository))
    End Sub
    ''' <summary>
    ''' Runs every validation without stopping at the first failure, so each rule gets a chance to
    ''' set its message; returns False if any one failed.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As SchoolTrackVacation) As Boolean Implements ICustomEntityValidator(Of SchoolTrackVacation).Validate
        IsValid = True
        entityRecord = recordToValidate
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
    Public Class ValidateDateRangeOverlap
        Inherits ValidationRangeBase
        Private repository As SchoolTrackVacationRepository
        Public Sub New(_field As String, _comparisonField As String, _errorMessage As String, ByRef repository As SchoolTrackVacationRepository)
            MyBase.New(_field, _comparisonField, _errorMessage, ValidationScope.Server)
            Me.repository = repository
        End Sub
        ''' <summary>
        ''' Reads the start and stop values by field name, then reads SchoolTrackID and ID from the
        ''' object by late binding, so the object must expose both.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim _value As String = GetValue(dataObject, Field)
            Dim _overlapValue As String = GetValue(dataObject, ComparisonField)
            Dim matches As Boolean = repository.DateRangeOverlap(Utilities.DefaultIfEmpty(_value, Nothing), Utilities.DefaultIfEmpty(_overlapValue, Nothing), dataObject.SchoolTrackID, dataObject.ID)
            If _overlapValue <> Nothing Then _overlapValue = _overlapValue.Replace("12:00:00 AM", "")
            If _value <> "" Then _value = _value.Replace("12:00:00 AM", "")
            ' IsValid is reset on every call, so the result reflects only the current record.
            If matches Then
                Message = "The date range you have entered overlaps a previously entered vacation."
                IsValid = False
            Else
                IsValid = True
            End If
            Return IsValid
        End Function
    End Class
End Class
Public Class SchoolTrackVacationDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolTrackVacation)
    Public Message As String = ""
    Private repository As SchoolTrackVacationRepository
    Private recordToValidate As SchoolTrackVacation
    ''' <summary>
    ''' Holds a single rule, so Message after a failure is always that rule's text.
    ''' </summary>
    Public Sub New(ByRef repository As SchoolTrackVacationRepository)
        MyBase.New
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("SchoolTrackVacationID", Me.repository))
    End Sub
    ''' <summary>
    ''' Copies the failing rule's Message into the public Message field, which Delete puts into the
    ''' exception it throws.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As SchoolTrackVacation) As Boolean Implements ICustomEntityValidator(Of SchoolTrackVacation).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each validation As ValidationBase In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As SchoolTrackVacationRepository
        Public Sub New(_field As String, ByRef repository As SchoolTrackVacationRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' Queries through the repository's CAREDataRepository context rather than its own
        ''' Entities. Any stored vacation whose SchoolTrackVacationTemplateID equals this record's
        ''' value stops the deletion.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim _value As SchoolTrackVacation = CType(dataObject, SchoolTrackVacation)
            Dim proceed As Boolean = True
            Dim foundVacations = (repository.CAREDataRepository.Entities.SchoolTrackVacations.Where(Function(e) e.SchoolTrackVacationTemplateID = _value.SchoolTrackVacationTemplateID)).ToList
            If foundVacations.Count > 0 Then
                proceed = False
                Message = "Vacation cannot be deleted because it's attached to the selected template."
            End If
            Return proceed
        End Function
    End Class
End Class
