' Gives rights-checked access to agency image records: each read or write first asks
' SecurityValidations for the matching right and throws a ModelValidationException with its
' ErrorSummary when refused. Reads query Entities.AgencyImages by image ID or by owning AgencyID.
' Create and Update run the AgencyImageValidator built in the constructor before saving, and both
' return the saved record by calling Find again, so they need view rights as well.
Imports System.Data.Entity
Public Class AgencyImageRepository
    Inherits EntityListRepository(Of AgencyImage)

    Public AgencyImageValidator As AgencyImageValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "AgencyForm"

        '   Default Messages
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' Validators
        AgencyImageValidator = New AgencyImageValidator(Me)
        PrimaryValidator = AgencyImageValidator

        EntityGroup = "Agencies"
        Initialize()
    End Sub

    ''' <summary>
    ''' Returns the first image whose AgencyID matches, or Nothing when the agency has none; no
    ''' ordering is applied, so when one agency has several images, which one comes back is not
    ''' fixed.
    ''' </summary>
    Public Function FindByAgencyID(AgencyID As Integer) As AgencyImage
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.AgencyImages.FirstOrDefault(Function(e) e.AgencyID = AgencyID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(id As Integer) As AgencyImage
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.AgencyImages.FirstOrDefault(Function(e) e.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The id argument is an AgencyID, not an image ID; called without it, the filter becomes
    ''' AgencyID = 0.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of AgencyImage)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.AgencyImages.Where(Function(e) e.AgencyID = id).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Rights are checked before validation. nv is the same record typed as Object, so nv.ID is
    ''' read late-bound after SaveChanges, and Find reloads the record by that ID.
    ''' </summary>
    Public Overrides Function Create(record As AgencyImage) As AgencyImage
        Dim nv As Object = New Object
        nv = record
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If PrimaryValidator.Validate(record) Then
                Entities.AddObject("AgencyImages", nv)
                SaveChanges()
                Return Find(nv.ID)
            Else
                Throw New ModelValidation.ModelValidationException(CreateExceptionMessage)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Nothing is added or attached here: SaveChanges writes only what the context already tracks,
    ''' so the record must come from this context.
    ''' </summary>
    Public Overrides Function Update(record As AgencyImage) As AgencyImage
        Dim nv As Object = New Object
        nv = record
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If PrimaryValidator.Validate(record) Then
                SaveChanges()
                Return Find(nv.ID)
            Else
                Throw New ModelValidation.ModelValidationException(UpdateExceptionMessage)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
