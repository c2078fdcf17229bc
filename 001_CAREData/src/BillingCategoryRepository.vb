' Gives permission-checked access to the BillingCategories entity set, registered under the object
' name SetupBillingCategoryForm, with a non-empty Name validator as primary. Find and List check
' view rights. Delete checks delete rights and then runs a BillingCategoryDeletionValidator. That
' validator calls back into HasFamilywithBillingCategory so a category still used by a family is
' refused. Every refusal surfaces as a ModelValidationException.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Security.Principal

Public Class BillingCategoryRepository
    Inherits EntityListRepository(Of BillingCategory)


    Public BillingCategoryValidator As BillingCategoryValidator


    ''' <summary>
    ''' All base settings are assigned before Initialize is called at the end.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupBillingCategoryForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        BillingCategoryValidator = New BillingCategoryValidator(Me)
        PrimaryValidator = BillingCategoryValidator
        EntityGroup = "BillingCategories"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As BillingCategory
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns Nothing when no category has the given ID.
            Return Entities.BillingCategories.FirstOrDefault(Function(i) i.ID = id)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of BillingCategory)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        Else
            ' Returns every billing category ordered by Name.
            Return Entities.BillingCategories.OrderBy(Function(n) n.Name).ToList
        End If
    End Function

    ''' <summary>
    ''' A new deletion validator is built for each call and added to Validators. Delete rights are
    ''' checked before any lookup, and the record is removed only when the linked-family check
    ''' passes. SaveChanges returns the number of affected rows, which becomes the Boolean result:
    ''' deleting one row gives 1, returned as True.
    ''' </summary>
    Public Overrides Function Delete(record As BillingCategory) As Boolean
        Dim DeletionValidator As New BillingCategoryDeletionValidator(Me)
        Validators.Add(DeletionValidator)
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        ElseIf DeletionValidator.Validate(record) Then
            Entities.DeleteObject(record)
            Return Entities.SaveChanges()
        Else
            ' The exception text is the deletion validator's message, for example the notice that
            ' families still use this category.
            Throw New ModelValidation.ModelValidationException(DeletionValidator.Message)
        End If

    End Function

    Public Function HasFamilywithBillingCategory(ByVal BillingCategoryID As Integer) As Boolean
        ' A family matches when either its primary or its secondary billing category equals the
        ' ID. For example, ID 3 is found on a family with primary 1 and secondary 3.
        Dim resultRecord = Entities.Families.FirstOrDefault(Function(e) e.PrimaryBillingCategoryID = BillingCategoryID Or e.SecondaryBillingCategoryID = BillingCategoryID)
        Return resultRecord IsNot Nothing
    End Function

End Class
