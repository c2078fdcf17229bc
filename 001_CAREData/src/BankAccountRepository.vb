' Gives permission-checked read access to bank accounts and makes a BankAccountValidator the
' primary validator of the shared repository base. The constructor sets the form name, the denial
' messages and the entity group, and calls Initialize last. Find and List check view rights first.
' When those rights are refused, they throw a ModelValidationException with the security error
' summary.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary> Used to validate/save the Bank Account ... </summary>
Public Class BankAccountRepository
    Inherits EntityListRepository(Of BankAccount)

    ''' <summary>
    ''' Also assigned to PrimaryValidator, so both names refer to the same instance.
    ''' </summary>
    Public BankAccountValidator As BankAccountValidator


 
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupBankAccountForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        BankAccountValidator = New BankAccountValidator(Me)
        PrimaryValidator = BankAccountValidator
        EntityGroup = "BankAccounts"
        Initialize()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no bank account has the given ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As BankAccount
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.BankAccounts
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of BankAccount)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.BankAccounts
                    Order By n.Name).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function



End Class
