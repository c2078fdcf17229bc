' Gives permission-checked read and delete access to contact types over the shared CAREEntities
' context. Find and List check view rights. Delete checks delete rights, then runs a
' ContactTypeDeletionValidator that calls back into the two Has queries here to look for linked
' family rows. Any refusal is raised as a ModelValidationException.
Imports CAREData.ModelValidation

Public Class ContactTypeRepository

    Inherits EntityListRepository(Of ContactType)
    Public ContactTypeValidator As ContactTypeValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupContactTypeForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."
        ContactTypeValidator = New ContactTypeValidator(Me)
        PrimaryValidator = ContactTypeValidator
        EntityGroup = "ContactTypes"
        ' Initialize is called only after the object name, permission messages, validator and
        ' entity group are set.
        Call Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As ContactType
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' FirstOrDefault yields Nothing when no row has this ID, rather than throwing.
            Find = (From i In Entities.ContactTypes
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of ContactType)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Contact types come back sorted by Name.
            List = (From n In Entities.ContactTypes
                    Order By n.Name).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(record As ContactType) As Boolean
        ' A fresh deletion validator is built on every Delete call and added to Validators before
        ' rights are checked.
        Dim Validator = New ContactTypeDeletionValidator(Me)
        Validators.Add(Validator)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If Validator.Validate(record) Then
                Entities.DeleteObject(record)
                ' True when SaveChanges wrote at least one change; a failed linked-record check
                ' throws before anything is removed.
                Delete = Entities.SaveChanges() <> 0
            Else
                Throw New ModelValidationException(Validator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Function HasFamEploymnetWithContactType(ContactTypeID As Integer) As Boolean
        ' Only existence matters, so the first matching row is fetched and compared with Nothing.
        Return (From e In Entities.FamilyEmploymentContacts
                Where e.ContactTypeID = ContactTypeID).FirstOrDefault() IsNot Nothing
    End Function


    Public Function HasFamWithContactType(ContactTypeID As Integer) As Boolean
        Return (From e In Entities.FamilyContacts
                Where e.ContactTypeID = ContactTypeID).FirstOrDefault() IsNot Nothing
    End Function




End Class
