''' <summary>
''' Finds and lists NeedStatus lookup records, with each call gated by a view-rights check. When
''' that check fails, a ModelValidationException with the security error summary is thrown. The
''' constructor sets the form name, permission messages and NeedStatusValidator as the primary
''' validator, then calls Initialize once all of these are in place.
''' </summary>
Public Class NeedStatusRepository
    Inherits EntityListRepository(Of NeedStatus)
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupNeedStatusForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        NeedStatusValidator = New NeedStatusValidator(Me)
        PrimaryValidator = NeedStatusValidator
        EntityGroup = "NeedStatuses"
        Initialize()
    End Sub
    Public NeedStatusValidator As NeedStatusValidator
    Public Overrides Function Find(ByVal id As Integer) As NeedStatus
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no NeedStatus has this ID.
            Dim NeedStatus = Entities.NeedStatuses.Where(Function(i) i.ID = id).FirstOrDefault
            Return NeedStatus
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function List(Optional ByVal id As Integer = 0) As List(Of NeedStatus)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' id is ignored; the full list is ordered by Name.
            Return Entities.NeedStatuses.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
End Class
