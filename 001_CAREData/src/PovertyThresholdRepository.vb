''' <summary>
''' Exposes poverty threshold rows from the shared CAREEntities context, with List sorting them
''' ascending by FamilySize. The constructor fills the inherited settings (form object name, four
''' permission-denied messages, a PovertyThresholdValidator that keeps a reference back to this
''' repository, and the entity group) and then calls the base Initialize. Find and List both call
''' HasViewRights first and throw a ModelValidationException built from the security error summary
''' when it fails. Find returns Nothing for an ID with no matching row.
''' </summary>
Public Class PovertyThresholdRepository
    Inherits EntityListRepository(Of PovertyThreshold)

    Public PovertyThresholdValidator As PovertyThresholdValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupPovertyThresholdForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        Me.PovertyThresholdValidator = New PovertyThresholdValidator(Me)
        Me.PrimaryValidator = Me.PovertyThresholdValidator
        Me.EntityGroup = "PovertyThresholds"
        MyBase.Initialize()
    End Sub


    Public Overrides Function Find(id As Integer) As PovertyThreshold
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.PovertyThresholds.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of PovertyThreshold)

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.PovertyThresholds.OrderBy(Function(n) n.FamilySize).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

End Class
