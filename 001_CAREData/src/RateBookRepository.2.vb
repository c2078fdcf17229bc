''' <summary>
''' Provides rate book rows from the shared CAREEntities context. The constructor sets the inherited
''' messages and entity group, installs a RateBookValidator bound to this repository as the primary
''' validator, and calls the base Initialize last. Find and List call HasViewRights with only the
''' message argument and throw a ModelValidationException from the error summary when it fails.
''' Otherwise Find returns one row by ID, or Nothing if none matches, and List returns all rows
''' sorted by Name.
''' </summary>
Public Class RateBookRepository
    Inherits EntityListRepository(Of RateBook)

    Public RateBookValidator As RateBookValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupRateBookForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        Me.RateBookValidator = New RateBookValidator(Me)
        Me.PrimaryValidator = Me.RateBookValidator
        Me.EntityGroup = "RateBooks"
        MyBase.Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As RateBook
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.RateBooks.Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of RateBook)


        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.RateBooks.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

End Class
