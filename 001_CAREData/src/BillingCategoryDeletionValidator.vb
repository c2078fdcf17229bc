' Decides whether a BillingCategory may be deleted by checking that no family still refers to it.
' The nested ValidateLinkedRecords rule passes the record's ID to the repository's
' HasFamilywithBillingCategory and fails with an explanatory message when a family is found. The
' outer Validate runs its rules and copies a failing rule's message into Message, which the
' repository's Delete uses as the exception text.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class BillingCategoryDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of BillingCategory)

    ''' <summary>
    ''' Receives the failing rule's message during Validate, so callers can read why deletion was
    ''' refused.
    ''' </summary>
    Public Message As String = ""
    Public Class ValidateLinkedRecords
        Inherits ModelValidation.ValidationBase

        Private repository As BillingCategoryRepository

        Public Sub New(_field As String, ByRef repository As BillingCategoryRepository)
            ' The base message starts empty because the real text is only set in Validate when a
            ' linked family exists; the rule is marked for server-side scope.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' The incoming object is treated as a BillingCategory. The rule returns False when at
            ' least one family uses it.
            Dim record As BillingCategory = dataObject
            If CheckBillingCategorys(record) Then
                Me.Message = "This Billing Category is assigned to one or more families. The Billing Category cannot be deleted."
                Return False
            End If
            Return True
        End Function

        Public Function CheckBillingCategorys(ByRef record As BillingCategory) As Boolean
            Return repository.HasFamilywithBillingCategory(record.ID)
        End Function
    End Class

    Public Sub New(ByRef repository As BillingCategoryRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository
        ' The rule is labelled with the field name BillingCategoryID.
        Validations.Add(New ValidateLinkedRecords("BillingCategoryID", Me.repository))

    End Sub

    Private repository As BillingCategoryRepository
    Private recordToValidate As BillingCategory
    Public Function Validate(ByRef recordToValidate As BillingCategory) As Boolean Implements ICustomEntityValidator(Of BillingCategory).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each v In Validations
            If Not v.Validate(Me.recordToValidate) Then
                ' If more than one rule fails, the last failing rule's message is the one kept.
                Message = v.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
