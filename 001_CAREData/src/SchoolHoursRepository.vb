' Gives permission-checked access to SchoolHour records: find by ID, list by school, create and
' delete. Each operation first asks SecurityValidations for the matching right, using the
' permission messages set in the constructor, and throws ModelValidationException with the error
' summary when the right is denied. Delete adds division and family or provider data restrictions
' on top of that. It then runs a SchoolHoursDeletionValidator, which calls back into
' HasAttachedChildren, before removing the record and saving.
Imports CAREData.ModelValidation

Public Class SchoolHoursRepository
    Inherits EntityListRepository(Of SchoolHour)

    Public SchoolHoursValidator As SchoolHoursValidator
    Public SchoolRepository As SchoolRepository

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        SchoolRepository = CAREDataRepository.SchoolRepository

        ObjectName = "SchoolHoursForm"

        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        SchoolHoursValidator = New SchoolHoursValidator(Me)
        PrimaryValidator = SchoolHoursValidator
        EntityGroup = "SchoolHours"

        ' Initialize is called only after the object name, messages, primary validator and entity
        ' group are all set.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As SchoolHour
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' FirstOrDefault returns Nothing when no record has this ID.
            Return (From i In Entities.SchoolHours Where i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of SchoolHour)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Any id of 0 or more filters by SchoolID, so calling with the default of 0 returns
            ' only rows whose SchoolID is 0. Passing -1, or any negative value, lists every
            ' school's hours. Both branches sort by Name.
            If id > -1 Then
                Return (From i In Entities.SchoolHours Where i.SchoolID = id Order By i.Name).ToList
            Else
                Return (From i In Entities.SchoolHours Order By i.Name).ToList
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function [New]() As SchoolHour
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return New SchoolHour
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As SchoolHour) As Boolean
        ' Both flags start True, so a restriction check whose ID is 0 or less is skipped and
        ' counts as passed.
        Dim UserFamilyDivisionValid As Boolean = True
        Dim UserFamilyDataValid As Boolean = True
        Dim SharedSubprofileName As String

        'Add the deletion validator
        Dim validator As New SchoolHoursDeletionValidator(Me)
        Me.Validators.Add(validator)

        'Check division rights
        If familyDivisionID > 0 Then
            UserFamilyDivisionValid = SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete")
        End If

        'Check data limitation restrictions
        If UserFamilyID > 0 Then
            UserFamilyDataValid = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", DataRestriction.Family, UserFamilyID)
            SharedSubprofileName = "Family"
        End If

        ' This runs after the family check and writes the same flag and name. When both IDs are
        ' positive, the provider result and the word Provider are what the later test and error
        ' message use.
        If UserProviderID > 0 Then
            UserFamilyDataValid = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", DataRestriction.Provider, UserProviderID)
            SharedSubprofileName = "Provider"
        End If

        'Check rights
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If UserFamilyDivisionValid Then
                If UserFamilyDataValid Then
                    'Validate
                    If validator.Validate(record) Then
                        Entities.DeleteObject(record)

                        'Save changes to database
                        SaveChanges()
                        Return True
                    Else
                        Throw New ModelValidationException(validator.Message)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for this " & SharedSubprofileName & ".")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasAttachedChildren(SchoolHoursID As Integer) As Boolean

        'Check for attached children records
        If Entities.ChildSchools.Include("tlkpSchoolHour").Where(Function(e) e.SchoolHoursID = SchoolHoursID).ToList.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
