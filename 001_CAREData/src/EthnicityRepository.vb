' Reads and deletes Ethnicity entities through the entity context. Each operation is guarded by a
' view or delete rights check, using the messages set in the constructor. The constructor installs
' an EthnicityValidator as the primary validator before calling Initialize. Delete builds a fresh
' EthnicityDeletionValidator and removes the record only when no family or child still refers to
' it. The two Has methods supply those reference lookups, and any refusal surfaces as a
' ModelValidationException.
Imports System.Data.SqlClient
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity.Core.Objects
Imports System

Public Class EthnicityRepository
    Inherits EntityListRepository(Of Ethnicity)

    Public EthnicityValidator As EthnicityValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupEthnicityForm"

        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        EthnicityValidator = New EthnicityValidator(Me)

        PrimaryValidator = EthnicityValidator

        EntityGroup = "Ethnicities"

        Initialize()

    End Sub


    Overrides Function Find(id As Integer) As Ethnicity
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no Ethnicity has the given ID.
            Return Entities.Ethnicities.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Overrides Function List(Optional id As Integer = 0) As List(Of Ethnicity)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id argument is not used; every Ethnicity is returned, sorted by Name.
            Return Entities.Ethnicities.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Overrides Function Delete(record As Ethnicity) As Boolean
        Dim EthnicityDeletionValidator = New EthnicityDeletionValidator(Me)
        Validators.Add(EthnicityDeletionValidator)

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If EthnicityDeletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                ' SaveChanges returns the number of written entries, which is converted here to
                ' Boolean, so any nonzero count yields True.
                Return Entities.SaveChanges
            Else
                Throw New ModelValidationException(EthnicityDeletionValidator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasFamilyWithEthnicity(ID As Integer) As Boolean
        ' A family counts whether the ID is its primary or its secondary ethnicity.
        Return Entities.Families.Where(Function(e) (e.PrimaryEthnicityID = ID) Or (e.SecondaryEthnicityID = ID)).ToList.Count() > 0
    End Function

    Public Function HasChildWithEthnicity(ID As Integer) As Boolean
        Return Entities.Children.Where(Function(e) (e.EthnicityID = ID)).ToList.Count() > 0
    End Function

End Class
