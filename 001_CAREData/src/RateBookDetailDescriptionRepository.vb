' Serves RateBookDetailDescription records to the rate book description setup form and checks view
' and delete permissions before Find, List and Delete act. The constructor registers a date
' validator for the record as the primary validator. Delete builds a deletion validator each call,
' whose linked-records check calls back into HasAssignedRecords on this same repository. Deletion
' goes ahead only when no RateBookDetail row uses the description's ID; otherwise the check's
' message is thrown.
Imports CAREData.ModelValidation
Imports System.Data.SqlClient
Imports CAREData.ControlLists.BillingCategoryOptions

Public Class RateBookDetailDescriptionRepository
    Inherits EntityListRepository(Of RateBookDetailDescription)

    Public RateBookDetailDescriptionValidator As RateBookDetailDescriptionValidator

    ''' <summary>
    ''' Initialize is called last, after ObjectName, the permission messages, the validator and
    ''' EntityGroup have all been assigned.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupRateBookDetailDescriptionForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        RateBookDetailDescriptionValidator = New RateBookDetailDescriptionValidator(Me)
        PrimaryValidator = RateBookDetailDescriptionValidator

        EntityGroup = "RateBookDetailDescriptions"
        Initialize()
    End Sub

    ''' <summary>
    ''' Loads PaymentType, Program and BillingCategory with the record. Returns Nothing when no ID
    ''' matches, and throws with the security summary when view rights are missing.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As RateBookDetailDescription
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.RateBookDetailDescriptions.Include("PaymentType").Include("Program").Include("BillingCategory").Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The id argument is not used; every description is returned, sorted by Name.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of RateBookDetailDescription)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return Entities.RateBookDetailDescriptions.Include("PaymentType").Include("Program").Include("BillingCategory").OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete(ByVal record As RateBookDetailDescription) As Boolean
        ' A new deletion validator is added to Validators on every Delete call, so that list grows
        ' by one each time.
        Dim rateBookDetailDescriptionDeletionValidator As New RateBookDetailDescriptionDeletionValidator(Me)
        Validators.Add(rateBookDetailDescriptionDeletionValidator)

        ' The permission check runs before the linked-records check, so a user without delete
        ' rights gets the permission error even for a description that is in use.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If rateBookDetailDescriptionDeletionValidator.Validate(record) Then
                Entities.DeleteObject(record)
                ' SaveChanges returns the count of rows written, so the result is True only when
                ' at least one row was removed.
                Return (Entities.SaveChanges <> 0)
            Else
                ' Message holds the text of the last validation that failed.
                Throw New ModelValidation.ModelValidationException(rateBookDetailDescriptionDeletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' True when at least one RateBookDetail row has the given description.
    ''' </summary>
    Public Function HasAssignedRecords(ByVal id As Integer) As Boolean
        ' Counts matching RateBookDetail rows after loading them; for example, two details with
        ' RateBookDetailDescriptionID 5 give a count of 2, so ID 5 returns True.
        Return (Entities.RateBookDetails.Where(Function(e) e.RateBookDetailDescriptionID = id).ToList.Count > 0)
    End Function

End Class

Public Class RateBookDetailDescriptionValidator
    Inherits ModelValidation.ValidatorBase
    Implements ICustomEntityValidator(Of RateBookDetailDescription)

    Private repository As RateBookDetailDescriptionRepository
    Private entityRecord As RateBookDetailDescription

    Public Sub New(ByRef repository As RateBookDetailDescriptionRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        ' The only rule here checks the InactiveDate field.
        Validations.Add(New ModelValidation.Validations.ValidateDate("InactiveDate", "The Inactive Date entered is invalid."))
    End Sub

    Public Function Validate(ByRef recordToValidate As RateBookDetailDescription) As Boolean Implements ICustomEntityValidator(Of RateBookDetailDescription).Validate
        IsValid = True
        entityRecord = recordToValidate

        ' Every validation runs even after one fails, and the result is False if any of them
        ' fails.
        For Each validation In Validations
            If Not validation.Validate(entityRecord) Then
                IsValid = False
            End If
        Next

        Return IsValid

    End Function

End Class

Public Class RateBookDetailDescriptionDeletionValidator
    Inherits ModelValidation.ValidatorBase
    Implements ICustomEntityValidator(Of RateBookDetailDescription)

    ''' <summary>
    ''' Stays empty on a new instance until a validation fails.
    ''' </summary>
    Public Message As String = ""
    Private repository As RateBookDetailDescriptionRepository
    Private recordToValidate As RateBookDetailDescription

    Public Sub New(ByRef repository As RateBookDetailDescriptionRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)
        Me.repository = repository

        ' The linked-records check uses the record's ID through the repository, not the value of
        ' the named field.
        Validations.Add(New ValidateLinkedRecords("RateBookDetailDescriptionID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As RateBookDetailDescription) As Boolean Implements ICustomEntityValidator(Of RateBookDetailDescription).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation In Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase

        Private repository As RateBookDetailDescriptionRepository

        Public Sub New(_field As String, ByRef repository As RateBookDetailDescriptionRepository)
            ' The message starts empty and is set only when Validate finds linked records.
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            ' Returns False, with the message set, when any rate book detail refers to the
            ' record's ID.
            If CheckAssignedRecords(dataObject) Then
                Message = "This description is assigned to one or more rate book details. The description cannot be deleted."
                Return False
            Else
                Return True
            End If
        End Function

        Public Function CheckAssignedRecords(ByRef record As RateBookDetailDescription) As Boolean
            ' Passes the record's ID to the owning repository's HasAssignedRecords query.
            Return repository.HasAssignedRecords(record.ID)
        End Function

    End Class
End Class
