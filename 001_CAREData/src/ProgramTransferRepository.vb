''' <summary>
''' Gives access to ProgramTransfer records through the shared list-repository base, with rights
''' tied to the "ProgramTransferForm" object. The constructor sets the messages, the validator and
''' the entity group, then calls Initialize. Create and Update stamp the current UserID on the
''' record before handing it to the base class. Transfer runs a transfer for an effective date
''' through the entity context and reports whether it returned a nonzero result.
''' </summary>
Public Class ProgramTransferRepository
    Inherits EntityListRepository(Of ProgramTransfer)
    Public ProgramTransferValidator As ProgramTransferValidator
    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        ObjectName = "ProgramTransferForm"
        CannotAddMessage = "You do not have permission to add a new ProgramTransfer record."
        CannotDeleteMessage = "You do not have permission to delete ProgramTransfer records."
        CannotEditMessage = "You do not have permission to edit ProgramTransfer records."
        CannotViewMessage = "You do not have permission to view ProgramTransfer records."
        ProgramTransferValidator = New CAREData.ProgramTransferValidator(Me)
        PrimaryValidator = ProgramTransferValidator
        EntityGroup = "ProgramTransfers"
        ' Initialize is called last so that every setting above is in place when it runs.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As ProgramTransfer
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then 'also used for edit
            ' Returns Nothing when no record has this id, and an id of 0 gets no special handling.
            Return Entities.ProgramTransfers _
                .Where(Function(e) e.ID = id) _
                .Select(Function(e) e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Overrides Function List(Optional parentId As Integer = 0) As List(Of ProgramTransfer)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns every ProgramTransfer row, unfiltered.
            Return Entities.ProgramTransfers.ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Overrides Function Create(record As ProgramTransfer) As ProgramTransfer
        ' Any UserID the caller set is overwritten, so saved records always carry this
        ' repository's user.
        record.UserID = UserID
        Return MyBase.Create(record)
    End Function
    Overrides Function Update(record As ProgramTransfer) As ProgramTransfer
        record.UserID = UserID
        Return MyBase.Update(record)
    End Function
    Public Function Transfer(EffectiveDate As Date, IncludeFuture As Boolean) As Boolean
        ' The context function's result maps to a Boolean: zero gives False and any other value,
        ' such as 1 or -1, gives True.
        Return Entities.ProgramTransfer_Transfer(UserID, EffectiveDate, IncludeFuture) <> 0
    End Function
End Class
