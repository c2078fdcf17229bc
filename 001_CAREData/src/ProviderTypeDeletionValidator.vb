' Decides whether a provider type may be deleted by checking for records that still reference it.
' The outer validator holds a list with one ValidateLinkedRecords entry, built around the
' repository. Validate runs each entry against the record and copies a failing entry's Message
' into its own public Message, which ProviderTypeRepository.Delete throws when the result is
' False. The nested check asks the repository about providers first, then about regional market
' rates.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProviderTypeDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderType)

    Public Message As String
    Private repository As ProviderTypeRepository
    Private recordToValidate As ProviderType


    Public Sub New(ByRef repository As ProviderTypeRepository)
        MyBase.New()
        IsValid = True
        Message = ""
        Validations = New List(Of ValidationBase)


        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("ProviderTypeID", Me.repository))

    End Sub
    Public Function Validate(ByRef recordToValidate As ProviderType) As Boolean Implements ICustomEntityValidator(Of ProviderType).Validate
        ' Reset on each call so that a failure on an earlier record does not carry into this
        ' result.
        IsValid = True
        Me.recordToValidate = recordToValidate


        ' Every entry runs even after a failure, so Message ends up holding the text of the last
        ' failing entry.
        For Each Validation In Validations
            If Not Validation.Validate(Me.recordToValidate) Then
                Message = Validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function
    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ProviderTypeRepository

        Public Sub New(_field As String, ByRef repository As ProviderTypeRepository)
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub
        ''' <summary>
        ''' Providers are checked before rates, so a type linked to both a provider and a regional
        ''' market rate reports the provider message.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            If CheckProviderTypes(dataObject) Then
                Message = "This provider type is assigned to one or more providers. The provider type cannot be deleted."
                Return False
            End If
            If CheckProviderTypesInRMR(dataObject) Then
                Message = "This provider type is assigned to one or more Regional market Rate. The provider type cannot be deleted."
                Return False
            End If
            Return True
        End Function
        Public Function CheckProviderTypes(ByRef record As ProviderType) As Boolean
            Return repository.HasPoviderwithProviderType(record.ID)
        End Function
        Public Function CheckProviderTypesInRMR(ByRef record As ProviderType) As Boolean
            Return repository.HasRMRwithProviderType(record.ID)
        End Function

    End Class


End Class
