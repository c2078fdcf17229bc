Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation

Public Class ProviderNonOperationalDayTypeRepository
    Inherits EntityListRepository(Of ProviderNonOperationalDayType)

    'add in properties with the actual type of validators for the entity
    'this is important so that you have access to them custom methods and the message property
    Public ProviderNonOperationalDayTypeValidator As ProviderNonOperationalDayTypeValidator

    'add a new constructor for the new repository
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        'add in the repository for validating the security
        ObjectName = "SetupProviderNonOperationalDayTypeForm" 'so lame you stuck with the forms as security objects
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        'add in the validators using the properties that were defined above
        ProviderNonOperationalDayTypeValidator = New ProviderNonOperationalDayTypeValidator(Me)
        'This is just a cheap trick to not have to update all your views 
        'instantiate a variable for the primary validator so that
        'at least the Record in the BaseModel works fro single record edits
        PrimaryValidator = ProviderNonOperationalDayTypeValidator

        'after you add a new repos and a new validator, add it to the unit of work'
        'that is the spot that keeps track of everything

        'If you have a parent to this repository 
        'add in any parent Repositories here and they will be automatically saved
        'THIS NEW ONE IS THE ONE TO USE IN THE UI
        EntityGroup = "ProviderNonOperationalDayTypes"

        'after all initialization Call the initialize of the base repository
        Initialize()
    End Sub

    'this function finds by the passed in ID and returns a complete entity
    Public Overrides Function Find(id As Integer) As ProviderNonOperationalDayType
        'if you need related data then add the .Include to the below which will return the related data from the joined table


        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From i In Entities.ProviderNonOperationalDayTypes Where i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProviderNonOperationalDayType)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From i In Entities.ProviderNonOperationalDayTypes).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    'add in any other list and find functions here that specialized data
    Public Overrides Function Delete(Record As ProviderNonOperationalDayType) As Boolean
        Dim deletionValidator As New ProviderNonOperationalDayTypeDeletionValidator(Me)
        Validators.Add(deletionValidator)
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If deletionValidator.Validate(Record) Then
                Entities.DeleteObject(Record)
                Return Entities.SaveChanges()
            Else
                Throw New ModelValidationException(deletionValidator.Message)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasProviderWithProviderNonOperationalDayType(ProviderNonOperationalDayTypeID As Integer) As Boolean
        Return (From e In Entities.ProviderNonOperationalDays Where e.TypeID = ProviderNonOperationalDayTypeID).ToList.Count > 0
    End Function

End Class
