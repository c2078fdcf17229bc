Imports CAREData.ModelValidation

''' <summary>
''' Data access for the payment method list. The permissions come from the SetupPaymentMethodForm
''' security object.
''' </summary>
Public Class PaymentMethodRepository
    Inherits EntityListRepository(Of PaymentMethod)

    Public PaymentMethodValidator As PaymentMethodValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

        'set the form name for the security check
        Me.ObjectName = "SetupPaymentMethodForm"

        'set the security messages
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        'create the validator
        PaymentMethodValidator = New PaymentMethodValidator(Me)

        'set the primary validator for the repository
        Me.PrimaryValidator = PaymentMethodValidator

        'set the entity group name
        Me.EntityGroup = "PaymentMethods"

        ' Called last, so every setting assigned above is already in place when it runs.
        Initialize()
    End Sub


    Public Overrides Function Find(id As Integer) As PaymentMethod
        ' Returns Nothing when no payment method has this ID. A user without view rights gets an
        ' exception instead, never Nothing.
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.PaymentMethods
                    Where i.ID = id).FirstOrDefault
        Else
            'if the user does not have view rights then throw an error so the UI knows something went wrong
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The id argument is not used here. All payment methods are returned, sorted by name.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = 0) As List(Of PaymentMethod)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.PaymentMethods
                    Order By n.Name).ToList
        Else
            'if the user does not have view rights then throw an error so the UI knows something went wrong
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal method As PaymentMethod) As Boolean
        Dim validator As New PaymentMethodDeletionValidator(Me)

        'add validtors to be run in the base delete method
        Validators.Add(validator)

        ' Rights are checked before the linked-fee check. A user without delete rights gets the
        ' permission message even when the entry is in use.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If validator.Validate(method) Then
                'if validations pass, Then perform the delete
                Entities.DeleteObject(method)

                ' SaveChanges returns a count of changed rows. Any non-zero count, such as 1,
                ' converts to True, and 0 converts to False.
                Return Entities.SaveChanges
            Else
                'if the validations fail, throw an error and inform the user of the errors
                Throw New ModelValidationException(validator.Message)
            End If
        Else
            'if the user does not have delete permission then throw an error so the UI knows something went wrong
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' True when at least one family fee history item refers to this payment method ID.
    ''' </summary>
    Public Function HasFamilyFeeWithPaymentMethod(ByVal PaymentmethodID As Integer) As Boolean
        Return (From e In Entities.FamilyFeeHistoryItems
                Where e.PaymentMethodID = PaymentmethodID).ToList.Count > 0
    End Function

End Class
