' Blocks deletion of a contact type while family contacts or family employment contacts still
' refer to it. The repository builds one of these in Delete, calls Validate with the record, and
' throws Message when the result is False. The nested rule asks that same repository whether
' linked rows exist, so the validator itself holds only the last record and the last message.
Imports CAREData.ModelValidation

Public Class ContactTypeDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ContactType)

    ''' <summary>
    ''' Holds the text of the last failing rule and is not cleared at the start of Validate, so read
    ''' it only after a False result.
    ''' </summary>
    Public Message As String = ""
    Private repository As ContactTypeRepository

    Private recordToValidate As ContactType

    Public Sub New(ByRef repository As ContactTypeRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Validations.Add(New ValidateLinkedRecords("ContactTypeID", Me.repository))

    End Sub

    ''' <summary>
    ''' Runs every rule even after one fails, so with several rules Message ends up holding the text
    ''' of the last one to fail.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ContactType) As Boolean Implements ICustomEntityValidator(Of ContactType).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        With Me.recordToValidate

            For Each validation In Validations
                If Not validation.Validate(Me.recordToValidate) Then
                    Me.Message = validation.Message
                    Me.IsValid = False
                End If
            Next

        End With
        Return IsValid
    End Function


    Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As ContactTypeRepository

        Public Sub New(ByVal _field As String, ByRef repository As ContactTypeRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' Employment contacts are checked first, so a contact type used by both kinds of row
            ' gets the employment message, for example ID 5 with one employment row and one family
            ' row.
            If CheckFamEmploymentContact(dataObject) Then
                Message = "This Contact Type has been assigned to one or more family Employment contacts. The Contact Type cannot be deleted."
                Return False
            ElseIf CheckFamContact(dataObject) Then
                Message = "This Contact Type has been assigned to one or more family contacts. The Contact Type cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckFamEmploymentContact(ByRef record As ContactType) As Boolean
            Return repository.HasFamEploymnetWithContactType(record.ID)
        End Function

        Public Function CheckFamContact(ByRef record As ContactType) As Boolean
            Return repository.HasFamWithContactType(record.ID)
        End Function

    End Class

End Class
