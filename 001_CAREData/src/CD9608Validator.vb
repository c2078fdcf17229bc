' Validates the CD9608 fields of a Child. The constructor registers format rules for the transfer
' date and savings amount, plus required-field rules. Validate runs every rule against the child
' and clears IsValid if any fails, without stopping early. Required-field rules apply only while
' CD9608OnFile is true, and each one is tied to a single transfer status or, when given Nothing,
' to all of them.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Public Class CD9608Validator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of Child)
    Private repository As ChildRepository
    Private Child As Child
    Public Sub New(ByRef repository As ChildRepository)
        MyBase.New()
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ValidateDate("CD9608TransferDate", "The transfer date entered is invalid."))
        Me.Validations.Add(New ValidateCurrency("CD9608EstimatedMonthlySavings", "The estimated monthly savings amount entered is invalid."))
        ' Status Nothing makes the transfer status itself required whenever the form is on file.
        Me.Validations.Add(New ValidateCD9608RequiredField("CD9608Transfer", "You must select a transfer status.", Nothing))
        ' The field is registered once per status that needs it, so a child with transfer status 1
        ' can fail only this entry, because the status-2 entry skips that child.
        Me.Validations.Add(New ValidateCD9608RequiredField("CD9608TransferDate", "You must enter a transfer date.", 1))
        Me.Validations.Add(New ValidateCD9608RequiredField("CD9608TransferDate", "You must enter a transfer date.", 2))
        Me.Validations.Add(New ValidateCD9608RequiredField("CD9608ReasonForRemainingInSubsidizedCare", "You must select a reason for remaining in subsidized care.", 0))
        Me.Validations.Add(New ValidateCD9608RequiredField("CD9608ReasonForRemainingInSubsidizedCare", "You must select a reason for remaining in subsidized care.", 1))
        Me.Validations.Add(New ValidateCD9608RequiredField("CD9608EstimatedMonthlySavings", "You must enter an estimated monthly savings amount.", 1))
        Me.Validations.Add(New ValidateCD9608RequiredField("CD9608EstimatedMonthlySavings", "You must enter an estimated monthly savings amount.", 2))
    End Sub

    Public Function Validate(ByRef familyToValidate As Child) As Boolean Implements ICustomEntityValidator(Of Child).Validate
        IsValid = True
        Me.Child = familyToValidate
        For Each validation In Me.Validations
            If Not validation.Validate(Me.Child) Then
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid
    End Function

    Public Class ValidateCD9608RequiredField
        Inherits ValidationBase

        Private _transferStatus As Byte?

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByVal _transferStatus As Byte?)
            MyBase.New(_field, _errorMessage, ValidationScope.Server)
            Me._transferStatus = _transferStatus
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = Me.CheckCD9608RequiredField(dataObject)
            Return Me.IsValid
        End Function

        Public Function CheckCD9608RequiredField(ByRef child As Child) As Boolean
            If child.CD9608OnFile Then
                ' The field is required when the child's CD9608Transfer equals this rule's status,
                ' or when the rule has no status at all.
                If child.CD9608Transfer = _transferStatus Or Not _transferStatus.HasValue Then
                    ' Only a Nothing value counts as missing; checking the value's format is left
                    ' to the date and currency rules.
                    If Me.GetValue(child, Me.Field) Is Nothing Then
                        Return False
                    End If
                End If
            End If
            ' While the form is not on file, no CD9608 field is required.
            Return True
        End Function

    End Class

End Class
