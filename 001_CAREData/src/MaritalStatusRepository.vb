' Gives permission-checked read access to marital statuses, with a MaritalStatusValidator as the
' primary validator. The constructor assigns the form name, denial messages, validator and entity
' group, then calls Initialize last. Find returns the status with a matching ID, and List returns
' every status sorted by Description. Both throw a ModelValidationException carrying the security
' error summary when view rights are refused.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary> Used to validate/save the Marital Status ... </summary>
Public Class MaritalStatusRepository
    Inherits EntityListRepository(Of MaritalStatus)

    Public MaritalStatusValidator As MaritalStatusValidator


 
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupMaritalStatusForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' That validator's constructor adds no rules, so its Validate returns True for any record.
        MaritalStatusValidator = New MaritalStatusValidator(Me)
        PrimaryValidator = MaritalStatusValidator
        EntityGroup = "MaritalStatuss"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As MaritalStatus
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns Nothing when no status has the given ID.
            Return (From i In Entities.MaritalStatus
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of MaritalStatus)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.MaritalStatus
                    Order By n.Description).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function



End Class
