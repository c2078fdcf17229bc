' Repository for family eligibility records. It checks view, edit and delete rights through a
' SecurityValidator built for the eligibility form, and it also applies the inherited division and
' per-family restriction checks. Before checking rights, Create, Update and Delete reset
' familyDivisionID from the record's own family. Create runs custom-property validation and then
' FamilyEligibilityValidator before adding and saving, and it returns the row re-read through
' Find. Helper queries list eligibilities, resolve eligibility codes and detect overlapping date
' ranges.
Imports System.Linq.Expressions
Imports CAREData.ModelValidation

Public Class FamilyEligibilityRepository
    Inherits EntityListRepository(Of FamilyEligibility)

    Public EligibilityValidator As FamilyEligibilityValidator

    Public FamilyEligibilitySecurityValidations As ModelValidation.SecurityValidator


    ''' <summary>
    ''' Order matters here: the form validator and PrimaryValidator are assigned, and the family's
    ''' division is looked up, before Initialize runs.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyEligibilityForm"
        CannotAddMessage = "You do not have permission to add a new family eligibility record."
        CannotDeleteMessage = "You do not have permission to delete family eligibility records."
        CannotEditMessage = "You do not have permission to edit family eligibility records."
        CannotViewMessage = "You do not have permission to view family eligibility records."
        ' Every view, edit and delete rights check in this class goes through this validator,
        ' which holds the rights found for the eligibility form.
        FamilyEligibilitySecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, "FamilyEligibityForm", SecurityRepository.FindObjectRights("FamilyEligibilityForm"), "")
        EligibilityValidator = New FamilyEligibilityValidator(Me)
        ' Create calls PrimaryValidator, so this points it at the same FamilyEligibilityValidator
        ' instance held in EligibilityValidator.
        PrimaryValidator = EligibilityValidator
        EntityGroup = "FamilyEligibilities"
        UserFamilyID = familyID
        ' If no Family has this ID, for example the default 0, familyDivisionID keeps its existing
        ' value.
        SetFamilyDivisionID(familyID)
        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As FamilyEligibility
        If FamilyEligibilitySecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns Nothing when no row matches; Include loads the Eligibility navigation
            ' property with the row.
            Return (From e In Entities.FamilyEligibilities.Include("Eligibility") Where e.ID = id Select e).FirstOrDefault
        Else
            Throw New ModelValidationException(FamilyEligibilitySecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Rows that have a StopDate sort first, because HasValue Descending puts True before False;
    ''' ties go to the latest StartDate, then to the lowest EligibilityID.
    ''' </summary>
    Public Overrides Function List(Optional familyID As Integer = 0) As List(Of FamilyEligibility)
        Dim _FamilyEligibilities As List(Of FamilyEligibility)
        If FamilyEligibilitySecurityValidations.HasViewRights(CannotViewMessage) Then
            _FamilyEligibilities = (From e In Entities.FamilyEligibilities.Include("Eligibility")
                                    Where e.Family.ID = familyID
                                    Select e
                                    Order By e.StopDate.HasValue Descending, e.StartDate Descending, e.EligibilityID).ToList
        Else
            Throw New ModelValidationException(FamilyEligibilitySecurityValidations.ErrorSummary)
        End If
        Return _FamilyEligibilities

    End Function

    ''' <summary>
    ''' Only rows active today are kept: the start is missing or on/before today, and the stop is
    ''' missing or on/after today. A row stopping yesterday is dropped. Without view rights this
    ''' returns an empty list instead of throwing.
    ''' </summary>
    Public Function DashboardList(Optional familyID As Integer = 0) As List(Of FamilyEligibility)
        If FamilyEligibilitySecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.FamilyEligibilities.Include("Eligibility")
                    Where e.Family.ID = familyID And (e.StartDate <= Date.Today Or e.StartDate = Nothing) And (e.StopDate >= Date.Today Or e.StopDate = Nothing)
                    Select e
                    Order By e.StopDate.HasValue Descending, e.StartDate Descending, e.EligibilityID).ToList
        End If
        Return New List(Of FamilyEligibility)
    End Function

    Public Overrides Function Create(ByVal record As FamilyEligibility) As FamilyEligibility
        ' Typing the record as Object makes the property assignments below late-bound, so
        ' EntryUserID and EntryDate are set only when the type actually has them.
        Dim newRecord As New Object
        newRecord = record
        Dim divisionAllowed As Boolean = True
        ' The division comes from the family being written, not from the family given to the
        ' constructor.
        SetFamilyDivisionID(record.FamilyID)
        If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") = False Then
            divisionAllowed = False
        End If

        ' Checks run in order: form edit rights, division, per-family restriction, custom
        ' properties, then the primary validator. The first one that fails throws its own message.
        If FamilyEligibilitySecurityValidations.HasEditRights(CannotAddMessage) Then
            If divisionAllowed Then

                ' The restriction check uses UserFamilyID from the constructor, not
                ' record.FamilyID.
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID) = True Then
                    If CustomPropertiesValidations.Validate(newRecord) Then
                        If PrimaryValidator.Validate(record) Then
                            If newRecord.GetType.GetProperty("EntryUserID") IsNot Nothing Then newRecord.EntryUserID = UserID
                            If newRecord.GetType.GetProperty("EntryDate") IsNot Nothing Then newRecord.EntryDate = Date.Now
                            Entities.AddToFamilyEligibilities(newRecord)
                            SaveChanges()

                            ' Re-reading through Find returns the saved row with its Eligibility
                            ' loaded.
                            Return Find(newRecord.ID)
                        Else
                            Throw New ModelValidationException(CreateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to add data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(FamilyEligibilitySecurityValidations.ErrorSummary)
        End If


    End Function


    Public Overrides Function Update(ByVal record As FamilyEligibility) As FamilyEligibility
        ' Resets the division from this record's family before the base Update runs.
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Update(record)
    End Function


    ''' <summary>
    ''' Checks form delete rights, then division, then per-family restriction. Success returns True;
    ''' every failure throws, so False is never returned.
    ''' </summary>
    Public Overrides Function Delete(ByVal record As FamilyEligibility) As Boolean
        Dim divisionAllowed As Boolean = True
        SetFamilyDivisionID(record.FamilyID)
        If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") = False Then
            divisionAllowed = False
        End If
        If FamilyEligibilitySecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If divisionAllowed Then

                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID) = True Then
                    Entities.DeleteObject(record)
                    SaveChanges()
                    Return True
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")

            End If
        Else
            Throw New ModelValidationException(FamilyEligibilitySecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Builds a blank record, then applies defaults defined as SetDefaultValueProperty custom
    ''' validations. In each one, Field names the property and Message holds the value to assign.
    ''' </summary>
    Public Overrides Function [New]() As FamilyEligibility
        If FamilyEligibilitySecurityValidations.HasEditRights(CannotAddMessage) Then
            Dim newRecord = Activator.CreateInstance(Of FamilyEligibility)()
            Dim _newRecord As New Object
            _newRecord = newRecord
            Dim newValidationBases As IQueryable(Of ModelValidation.ValidationBase)
            ' Matches on the runtime type name, so only that exact validation class qualifies.
            newValidationBases = CustomPropertiesValidations.Validations.AsQueryable.Where(Function(t) CStr(t.[GetType]().Name) = "SetDefaultValueProperty")
            For Each v As ModelValidation.ValidationBase In newValidationBases
                Try

                    ' If the property is missing or the value cannot convert, the call throws. The
                    ' error is swallowed and that property keeps its default.
                    CallByName(_newRecord, v.Field, CallType.Set, v.Message)

                Catch 'Ignore the ones that do not work
                End Try
            Next
            Return _newRecord

        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim familyRecord As Family = (From f In Entities.Families
                Where f.ID = familyID).FirstOrDefault
        ' When no family matches, familyDivisionID is left unchanged, so earlier division state
        ' carries over.
        If familyRecord Is Nothing = False Then
            familyDivisionID = familyRecord.DivisionID
        End If

    End Sub


    Public Function EligibilityIdFromCode(Code As String) As Integer
        ' FirstOrDefault over an Integer projection gives 0 when no eligibility has this code.
        Return (From e In Entities.Eligibilities Where e.Code = Code Select e.ID).FirstOrDefault
    End Function

    Public Function CountyCELinsFamilyEligibility(familyID As Integer, EligibilityCode As String) As Integer
        ' Passes straight through to the entity model's function of the same name and returns its
        ' integer result.
        Return Entities.CountyCELinsFamilyEligibility(familyID, EligibilityCode)
    End Function

    ''' <summary>
    ''' Ranges overlap when each one starts on or before the other stops, and a missing bound counts
    ''' as open. The record's own ID is excluded so an edit does not match itself. For example, an
    ''' existing range from day 1 to day 90 and a new one from day 60 to day 180 overlap, because 60
    ''' &lt;= 90 and 1 &lt;= 180.
    ''' </summary>
    Public Function DoesFamilyEligibilityExist(FamilyEligibilityID As Integer, EligibilityID As Integer, StartDate As Date?, StopDate As Date?, FamilyID As Integer) As Boolean

        Return (From fe In Entities.FamilyEligibilities
                Where fe.FamilyID = FamilyID And fe.EligibilityID = EligibilityID And fe.ID <> FamilyEligibilityID
                Where StartDate <= fe.StopDate Or StartDate = Nothing Or fe.StopDate = Nothing
                Where fe.StartDate <= StopDate Or StopDate = Nothing Or fe.StartDate = Nothing).ToList.Count > 0
    End Function


End Class
