' Base repository for an entity type T that puts permission checks and entity validation in front
' of each create, update, delete, edit and new-record call before touching the Entity Framework
' ObjectContext. Initialize computes the effective rights once. It narrows the form-level rights
' with division and user data-restriction checks, then registers the security, custom-property and
' primary validators. Create and Update check, in fixed order, the form right, division right,
' family/provider restriction, custom-property validation and primary validation, throwing
' ModelValidationException at the first failure. On success they stamp audit fields, save and
' reload by ID. Delete repeats the permission chain without validation, and the New overloads
' return an unsaved instance filled with configured defaults.
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Linq.Expressions
Imports System.Reflection
Imports CAREData.ModelValidation

Public MustInherit Class EntityRepository(Of T)
    Inherits SecureRecordRepository(Of T)

    ''' <summary>
    ''' Entity-specific validator that is added to Validators in Initialize and runs last in Create
    ''' and Update, only after the custom-property checks pass, so it must be assigned before
    ''' Initialize is called.
    ''' </summary>
    Public PrimaryValidator As ICustomEntityValidator(Of T)
    Public EntityGroup As String
    ''' <summary>
    ''' Used as the exception message when PrimaryValidator rejects a record in either Create
    ''' overload; being public, a caller or subclass can replace it.
    ''' </summary>
    Public CreateExceptionMessage As String = "There was a problem trying to add the record. Please review the errors below:"
    ''' <summary>
    ''' Used as the exception message when PrimaryValidator rejects a record in Update.
    ''' </summary>
    Public UpdateExceptionMessage As String = "There was a problem trying to update the record. Please review the errors below:"
    ''' <summary>
    ''' The same context object goes to the base constructor and to a new CAREDataRepository, which
    ''' the validators built in Initialize receive, so both work on the context passed in.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
    End Sub

    ''' <summary>
    ''' Rights are computed once here, so ObjectName, familyDivisionID, UserFamilyID, UserProviderID
    ''' and PrimaryValidator must already hold their final values. Create, Update, Delete, Edit and
    ''' New call members on SecurityValidations and CustomPropertiesValidations, which are assigned
    ''' here, so this must run before them.
    ''' </summary>
    Public Sub Initialize()
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        'Family Level Security (Need to have proper access at family level, otherwise items will not show)
        SecurityValidations = New SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        ' Each division check is ANDed into the form-level right, so it can only take a right
        ' away. Example: FindObjectRights gives CanEdit True and the "Edit" division check returns
        ' False, so CanEdit becomes False; a False right stays False whatever the check returns. A
        ' zero ID leaves the rights unchanged.
        If familyDivisionID <> 0 Then
            Rights.CanView = Rights.CanView And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "View")
            Rights.CanAdd = Rights.CanAdd And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add")
            Rights.CanEdit = Rights.CanEdit And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit")
            Rights.CanDelete = Rights.CanDelete And SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete")
        End If

        If UserFamilyID <> 0 Then
            ' Restriction type 0 goes with the family ID and type 1 with the provider ID, here and
            ' in Create, Update and Delete.
            Dim CheckView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            Dim CheckAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            Dim CheckEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            Dim CheckDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
            Rights.CanView = Rights.CanView And CheckView
            Rights.CanAdd = Rights.CanAdd And CheckAdd
            Rights.CanEdit = Rights.CanEdit And CheckEdit
            Rights.CanDelete = Rights.CanDelete And CheckDelete
            ' The summary is set when any one of the four actions is denied, even if the other
            ' three are allowed; the provider block writes the same text, so a denial in either
            ' block leaves this one message.
            If Not (CheckView = True And CheckAdd = True And CheckEdit = True And CheckDelete = True) Then SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
        End If

        If UserProviderID <> 0 Then
            Dim CheckView As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 1, UserProviderID)
            Dim CheckAdd As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)
            Dim CheckEdit As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID)
            Dim CheckDelete As Boolean = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, UserProviderID)
            Rights.CanView = Rights.CanView And CheckView
            Rights.CanAdd = Rights.CanAdd And CheckAdd
            Rights.CanEdit = Rights.CanEdit And CheckEdit
            Rights.CanDelete = Rights.CanDelete And CheckDelete
            If Not (CheckView = True And CheckAdd = True And CheckEdit = True And CheckDelete = True) Then SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
        End If
        SecurityValidations.SecurityRights = Rights

        CustomPropertiesValidations = New CustomPropertiesValidator(CAREDataRepository, ObjectName, "")

        ' Registration order is security, custom properties, then the primary validator; if
        ' PrimaryValidator is still Nothing, Nothing is what gets added.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
        Validators.Add(PrimaryValidator)
    End Sub

    ''' <summary>
    ''' overrideSecurity = True bypasses only the form-level add right; the division and
    ''' family/provider restriction checks and both validators still apply. Because VB's Or does not
    ''' short-circuit, HasAddRights is still evaluated when the override is set.
    ''' </summary>
    Public Overloads Function Create(record As T, overrideSecurity As Boolean) As T
        ' Holding the record as Object lets the EntryUserID, EntryDate and ID accesses below bind
        ' late at run time, since the unconstrained T declares none of them.
        Dim newRecord As Object = New Object
        newRecord = record

        Dim entityname = newRecord.GetType().Name
        ' Finds the conceptual-model entity set whose element type name equals the record's
        ' run-time type name, giving the set name AddObject needs; First throws
        ' InvalidOperationException when no set matches.
        Dim entityset = (From meta In Entities.MetadataWorkspace.GetEntityContainer(Entities.DefaultContainerName, DataSpace.CSpace).BaseEntitySets
                         Where meta.ElementType.Name = entityname).First().Name
        Dim rightsOk As Boolean = True
        Dim dataRestrictionsOk As Boolean = True
        ' rightsOk becomes False only when a division is set and CheckDivisionRights denies Add;
        ' with familyDivisionID 0 it stays True.
        If familyDivisionID > 0 Then rightsOk = SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") 'familyDivisionID > 0 Means a Family or a Provider
        Dim levelName As String
        If UserFamilyID > 0 Then
            dataRestrictionsOk = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            levelName = "Family"
        End If
        ' When both IDs are set, this result is combined with the family result, so both
        ' restrictions must allow the add. levelName is only empty when neither ID is set, and in that case
        ' dataRestrictionsOk stays True and the message that uses it is never built.
        If UserProviderID > 0 Then
            dataRestrictionsOk = dataRestrictionsOk And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)
            levelName = "Provider"
        End If
        ' The checks are nested, so only the first failure is reported: a user lacking the
        ' form-level right gets SecurityValidations.ErrorSummary even if the division check also
        ' failed.
        If overrideSecurity = True Or SecurityValidations.HasAddRights(CannotAddMessage, 0) Then 'True means Admin has chosen to override security rules
            If rightsOk = True Then
                If dataRestrictionsOk = True Then
                    If CustomPropertiesValidations.Validate(newRecord) Then 'try CustomPropertiesValidations.Validate first, as returned by reference
                        If PrimaryValidator.Validate(record) Then

                            ' The guard matters because a late-bound assignment to a property the
                            ' type lacks throws at run time; entity types without these audit
                            ' columns are saved without them.
                            If newRecord.GetType().GetProperty("EntryUserID") IsNot Nothing Then
                                newRecord.EntryUserID = UserID
                            End If
                            If newRecord.GetType().GetProperty("EntryDate") IsNot Nothing Then
                                newRecord.EntryDate = DateTime.Now()
                            End If
                            ' AddObject only queues the insert and SaveChanges writes it; the
                            ' returned value is whatever Find yields for the ID the record carries
                            ' after the save.
                            Entities.AddObject(entityset, newRecord)
                            SaveChanges()
                            Return Find(newRecord.ID)
                        Else
                            Throw New ModelValidationException(CreateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    ' When both IDs are set, levelName is "Provider" even if it was the family
                    ' restriction that denied the add.
                    Throw New ModelValidationException("You do not have permission to add data for this " & levelName & ".")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Same sequence as the overload above without the override, so the form-level add right is
    ''' always required.
    ''' </summary>
    Public Overrides Function Create(record As T) As T
        Dim newRecord As Object = New Object
        newRecord = record

        Dim entityname = newRecord.GetType().Name
        Dim entityset = (From meta In Entities.MetadataWorkspace.GetEntityContainer(Entities.DefaultContainerName, DataSpace.CSpace).BaseEntitySets
                         Where meta.ElementType.Name = entityname).First().Name
        Dim rightsOk As Boolean = True
        Dim dataRestrictionsOk As Boolean = True
        If familyDivisionID > 0 Then rightsOk = SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") 'familyDivisionID > 0 Means a Family or a Provider
        Dim levelName As String
        If UserFamilyID > 0 Then
            dataRestrictionsOk = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            levelName = "Family"
        End If
        If UserProviderID > 0 Then
            dataRestrictionsOk = dataRestrictionsOk And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 1, UserProviderID)
            levelName = "Provider"
        End If
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If rightsOk = True Then
                If dataRestrictionsOk = True Then
                    If CustomPropertiesValidations.Validate(newRecord) Then 'try CustomPropertiesValidations.Validate first, as returned by reference
                        If PrimaryValidator.Validate(record) Then
                            If newRecord.GetType().GetProperty("EntryUserID") IsNot Nothing Then
                                newRecord.EntryUserID = UserID
                            End If
                            If newRecord.GetType().GetProperty("EntryDate") IsNot Nothing Then
                                newRecord.EntryDate = DateTime.Now()
                            End If
                            Entities.AddObject(entityset, newRecord)
                            SaveChanges()
                            Return Find(newRecord.ID)
                        Else
                            Throw New ModelValidationException(CreateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to add data for this " & levelName & ".")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Same permission chain as Create, using the Delete action and no validators; overrideSecurity
    ''' = True skips only the form-level delete right. Success returns True and every denial throws,
    ''' so the method never returns False.
    ''' </summary>
    Public Overloads Function Delete(record As T, overrideSecurity As Boolean) As Boolean
        Dim rightsOk As Boolean = True
        Dim dataRestrictionsOk As Boolean = True
        If familyDivisionID > 0 Then rightsOk = SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") 'familyDivisionID > 0 Means a Family or a Provider
        Dim levelName As String
        If UserFamilyID > 0 Then
            dataRestrictionsOk = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
            levelName = "Family"
        End If
        If UserProviderID > 0 Then
            dataRestrictionsOk = dataRestrictionsOk And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, UserProviderID)
            levelName = "Provider"
        End If
        If overrideSecurity = True Or SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If rightsOk = True Then
                If dataRestrictionsOk = True Then
                    ' DeleteObject works only on an object tracked by Entities; SaveChanges then
                    ' commits the removal.
                    Entities.DeleteObject(record)
                    SaveChanges()
                    Return True
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for this " & levelName & ".")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            ' Marks the security validator invalid before throwing, so code that reads IsValid
            ' afterwards sees the denial.
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Non-override delete; the form-level delete right is always required.
    ''' </summary>
    Public Overrides Function Delete(record As T) As Boolean
        Dim rightsOk As Boolean = True
        Dim dataRestrictionsOk As Boolean = True
        If familyDivisionID > 0 Then rightsOk = SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete") 'familyDivisionID > 0 Means a Family or a Provider
        Dim levelName As String
        If UserFamilyID > 0 Then
            dataRestrictionsOk = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
            levelName = "Family"
        End If
        If UserProviderID > 0 Then
            dataRestrictionsOk = dataRestrictionsOk And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 1, UserProviderID)
            levelName = "Provider"
        End If
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If rightsOk = True Then
                If dataRestrictionsOk = True Then
                    Entities.DeleteObject(record)
                    SaveChanges()
                    Return True
                Else
                    Throw New ModelValidationException("You do not have permission to delete data for this " & levelName & ".")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Checks only the form-level edit right; the division and family/provider checks run later in
    ''' Update, not here.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As T
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Builds an unsaved T with configured defaults; nothing is added to the context, so the caller
    ''' must persist it through Create. overrideSecurity = True skips the form-level add right.
    ''' </summary>
    Public Overloads Function [New](overrideSecurity As Boolean) As T
        If overrideSecurity = True Or SecurityValidations.HasAddRights(CannotAddMessage, 0) Then 'True means Admin has chosen to override security rules
            Dim newRecord As Object = New Object
            ' Activator.CreateInstance(Of T) needs a public parameterless constructor on T and
            ' throws MissingMethodException otherwise.
            newRecord = Activator.CreateInstance(Of T)()

            ' Defaults come from the custom-property rules whose run-time type name is
            ' SetDefaultValueProperty: each rule's Field names the property to set and its Message
            ' holds the value.
            Dim validators As IQueryable(Of ValidationBase) = CustomPropertiesValidations.Validations.AsQueryable.Where(Function(t) t.GetType().Name = "SetDefaultValueProperty")
            For Each validator In validators
                Try
                    ' CallByName sets the property late-bound; a rule naming a missing property or
                    ' a value that cannot convert throws, the error is discarded, and the
                    ' remaining defaults are still applied.
                    CallByName(newRecord, validator.Field, CallType.Set, validator.Message)
                Catch
                End Try
            Next

            Return newRecord
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Same as the override overload above, but the form-level add right is always required.
    ''' </summary>
    Public Overrides Function [New]() As T
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Dim newRecord As Object = New Object
            newRecord = Activator.CreateInstance(Of T)()

            Dim validators As IQueryable(Of ValidationBase) = CustomPropertiesValidations.Validations.AsQueryable.Where(Function(t) t.GetType().Name = "SetDefaultValueProperty")
            For Each validator In validators
                Try
                    CallByName(newRecord, validator.Field, CallType.Set, validator.Message)
                Catch
                End Try
            Next

            Return newRecord
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overloads Function [New](id As Integer) As T
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            Dim newRecord As Object = New Object
            newRecord = Activator.CreateInstance(Of T)()
            ' ID is set before the defaults, so a default rule whose Field is ID would replace
            ' this value.
            newRecord.ID = id

            Dim validators As IQueryable(Of ValidationBase) = CustomPropertiesValidations.Validations.AsQueryable.Where(Function(t) t.GetType().Name = "SetDefaultValueProperty")
            For Each validator In validators
                Try
                    CallByName(newRecord, validator.Field, CallType.Set, validator.Message)
                Catch
                End Try
            Next

            Return newRecord
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Unlike Create, nothing is attached here: SaveChanges writes only changes the context already
    ''' tracks, so the record must be one this context tracks.
    ''' </summary>
    Public Overrides Function Update(record As T) As T
        Dim newRecord As Object = New Object
        newRecord = record
        Dim levelName As String
        Dim rightsOk As Boolean = True
        Dim dataRestrictionsOk As Boolean = True
        ' These checks use the Edit action. When both family and provider IDs are set, both
        ' restrictions must allow the edit, as in Create.
        If familyDivisionID > 0 Then rightsOk = SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Edit") 'familyDivisionID > 0 Means a Family or a Provider
        If UserFamilyID > 0 Then
            dataRestrictionsOk = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            levelName = "Family"
        End If
        If UserProviderID > 0 Then
            dataRestrictionsOk = dataRestrictionsOk And SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 1, UserProviderID)
            levelName = "Provider"
        End If
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If rightsOk = True Then
                If dataRestrictionsOk = True Then
                    If CustomPropertiesValidations.Validate(newRecord) Then 'try CustomPropertiesValidations.Validate first, as returned by reference
                        If PrimaryValidator.Validate(record) Then
                            ' Only the update audit fields are stamped; EntryUserID and EntryDate
                            ' set at creation are left as they are.
                            If newRecord.GetType().GetProperty("UpdateUserID") IsNot Nothing Then
                                newRecord.UpdateUserID = UserID
                            End If
                            If newRecord.GetType().GetProperty("UpdateDate") IsNot Nothing Then
                                newRecord.UpdateDate = DateTime.Now()
                            End If
                            SaveChanges()
                            ' Reloads by ID after saving, as Create does.
                            Return Find(newRecord.ID)
                        Else
                            Throw New ModelValidationException(UpdateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to edit data for this " & levelName & ".")
                End If
            Else
                Throw New ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
