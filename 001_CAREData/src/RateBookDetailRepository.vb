Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation

Public Class RateBookDetailRepository
    Inherits EntityListRepository(Of RateBookDetail)

    Public RateBookDetailDescriptionValidator As RateBookDetailValidator

    'add a new constructor for the new repository
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(New CAREEntities, Username)
        'add in the repository for validating the security
        ObjectName = "SetupRateBookDetailForm" 'so lame you stuck with the forms as security objects
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        'add in the validators using the properties that were defined above
        RateBookDetailDescriptionValidator = New RateBookDetailValidator(Me)
        'This is just a cheap trick to not have to update all your views 
        'instantiate a variable for the primary validator so that
        'at least the Record in the BaseModel works fro single record edits
        PrimaryValidator = RateBookDetailDescriptionValidator

        'after you add a new repos and a new validator, add it to the unit of work'
        'that is the spot that keeps track of everything

        'In most cases there should be an Include function to find the Parent of this object ---  use FindParent instead of Find
        'in most cases there should be an Include function to return any children of this object  ---  use list to append those children

        'If you have a parent to this repository 
        'add in any parent Repositories here and they will be automatically saved
        'THIS NEW ONE IS THE ONE TO USE IN THE UI
        EntityGroup = "RateBookDetail"

        'after all initialization Call the initialize of the base repository
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As RateBookDetail
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From i In Entities.RateBookDetails Where i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function FindByRateBookAndDescription(RatebookID As Integer, DescriptionID As Integer) As RateBookDetail
        Return (From e In Entities.RateBookDetails
                Where e.RateBookID = RatebookID And e.RateBookDetailDescriptionID = DescriptionID).FirstOrDefault
    End Function

    Function FindDetail(RateBookDetailID As Integer) As RateBookDetail
        Return (From e In Entities.RateBookDetails.Include("RateBook").Include("RateBookDetailDescription") Where e.ID = RateBookDetailID).FirstOrDefault
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of RateBookDetail)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return (From e In Entities.RateBookDetails.Include("RateBook").Include("RateBookDetailDescription")).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Create(ByVal record As RateBookDetail) As RateBookDetail
        Dim UpdatedObject = New Object
        UpdatedObject = record

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If CustomPropertiesValidations.Validate(UpdatedObject) Then

                Entities.AddToRateBookDetails(UpdatedObject)
                SaveChanges()
                Return Find(UpdatedObject.ID)
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(ByVal record As RateBookDetail) As RateBookDetail
        Dim UpdatedObject = New Object
        UpdatedObject = record

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If CustomPropertiesValidations.Validate(UpdatedObject) Then
                SaveChanges()
                Return Find(UpdatedObject.ID)
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function


End Class
