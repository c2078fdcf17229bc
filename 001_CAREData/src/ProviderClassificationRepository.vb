Imports CAREData.ModelValidation

''' <summary>
''' Data access for the provider classification list. The permissions come from the
''' SetupProviderClassificationForm security object.
''' </summary>
Public Class ProviderClassificationRepository
    Inherits EntityListRepository(Of ProviderClassification)

    Public ProviderClassificationValidator As ProviderClassificationValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        'set the form name for the security check
        Me.ObjectName = "SetupProviderClassificationForm"

        'set the security messages
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        'create the validator
        ProviderClassificationValidator = New ProviderClassificationValidator(Me)

        'set the primary validator for the repository
        Me.PrimaryValidator = ProviderClassificationValidator

        'set the entity group name
        Me.EntityGroup = "ProviderClassifications"

        ' Called last, so every setting assigned above is already in place when it runs.
        Initialize()
    End Sub


    Public Overrides Function Find(id As Integer) As ProviderClassification
        ' Returns Nothing when no classification has this ID. A user without view rights gets an
        ' exception instead, never Nothing.
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.ProviderClassifications
                Where i.ID = id).FirstOrDefault
        Else
            'if the user does not have view rights then throw an error so the UI knows something went wrong
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The id argument is not used here. All classifications are returned, sorted by name.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of ProviderClassification)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.ProviderClassifications
                    Order By n.Name).ToList
        Else
            'if the user does not have view rights then throw an error so the UI knows something went wrong
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal classification As ProviderClassification) As Boolean
        Dim validator As New ProviderClassificationDeletionValidator(Me)

        'add the deletion validator for this call only; it is removed again before returning
        Validators.Add(validator)

        Try
            ' Rights are checked before the linked-provider check. A user without delete rights gets
            ' the permission message even when providers use the entry.
            If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
                If validator.Validate(classification) Then
                    'if validations pass, Then perform the delete
                    Entities.DeleteObject(classification)

                    ' SaveChanges returns a count of changed rows. Any non-zero count converts to
                    ' True, and 0 converts to False.
                    Return Entities.SaveChanges
                Else
                    'if the validations fail, throw an error and inform the user of the errors
                    Throw New ModelValidationException(validator.Message)
                End If
            Else
                'if the user does not have delete permission then throw an error so the UI knows something went wrong
                Throw New ModelValidationException(SecurityValidations.ErrorSummary)
            End If
        Finally
            Validators.Remove(validator)
        End Try
    End Function

    ''' <summary>
    ''' True when at least one provider has this classification ID.
    ''' </summary>
    Public Function HasProviderWithClassification(ByVal classificationID As Integer) As Boolean
        Return (From e In Entities.Providers
                Where e.ClassificationID = classificationID).ToList.Count > 0
    End Function

End Class
