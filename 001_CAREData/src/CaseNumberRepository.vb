' Gives permission-checked read access to case number entries, with a CaseNumberValidator as the
' primary validator. The constructor assigns the form name, denial messages, validator and entity
' group, then calls Initialize last. Find returns the entry with a matching ID, and List returns
' all entries sorted by Name. Both throw a ModelValidationException carrying the security error
' summary when view rights are refused.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary> Used to validate/save the case number types ... </summary>
Public Class CaseNumberRepository
    Inherits EntityListRepository(Of CaseNumber)

    Public CaseNumberValidator As CaseNumberValidator


 
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupCaseNumberForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' Me is passed so that the validator holds this repository.
        CaseNumberValidator = New CaseNumberValidator(Me)
        PrimaryValidator = CaseNumberValidator
        EntityGroup = "CaseNumbers"
        Initialize()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no entry has the given ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As CaseNumber
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.CaseNumbers
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of CaseNumber)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.CaseNumbers
                    Order By n.Name).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function



End Class
