''' <summary>
''' Gives rights-checked read access to AccountCode records: Find and List first ask
''' SecurityValidations for view rights and otherwise throw a ModelValidationException with its
''' ErrorSummary. Both queries load each code's Provider and Program along with it.
''' </summary>
Public Class AccountCodeRepository
    Inherits EntityListRepository(Of AccountCode)

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupAccountCodeForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."
        Me.AccountCodeValidator = New AccountCodeValidator(Me)
        ' AccountCodeValidator is set as PrimaryValidator before Initialize, which runs last.
        Me.PrimaryValidator = AccountCodeValidator
        Me.EntityGroup = "AccountCodes"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As AccountCode
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns Nothing when no code has the given id.
            Return Entities.AccountCodes.Include("Provider").Include("Program").FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of AccountCode)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' The id argument is not used; all codes come back sorted by Name.
            Return Entities.AccountCodes.Include("Provider").Include("Program").OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public AccountCodeValidator As AccountCodeValidator

End Class
