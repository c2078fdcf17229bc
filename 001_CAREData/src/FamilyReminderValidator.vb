' Validates family reminder records in two ways. FamilyReminderValidator runs field checks on the
' specialist, due date and completion date. ValidateFamilyComplianceTask asks the repository
' whether the reminder has at least one linked compliance task. Both build their validation list
' once in the constructor. On each Validate call they reset IsValid to True and run every
' validation against the record, so any single failure makes the whole result False.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class FamilyReminderValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyReminder)

    Dim repository As FamilyReminderRepository
    Dim recordToValidate As FamilyReminder


    Public Sub New(ByRef repository As FamilyReminderRepository)
        IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateNotEmptyListItem("SpecialistID", "You must select a specialist."))
        ' Whether the due date is required is decided once, here, from RequireDueDateOpt(), and
        ' only a value of 1 adds the not-empty rule. A change to that option affects only
        ' validators built afterwards.
        If repository.RequireDueDateOpt() = 1 Then
            Validations.Add(New ValidateNotEmpty("DueDate", "You must enter a due date."))
        End If
        ' The date-format checks are added whatever the option returns, so when
        ' RequireDueDateOpt() is not 1 the due date is checked only by ValidateDate.
        Validations.Add(New ValidateDate("DueDate", "You must enter a valid due date."))
        Validations.Add(New ValidateDate("CompletionDate", "You must enter a valid completion date."))


    End Sub
    Public Function Validate(ByRef recordToValidate As FamilyReminder) As Boolean Implements ICustomEntityValidator(Of FamilyReminder).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        ' The loop does not stop at the first failure; every validation runs, and IsValid stays
        ' False once any of them fails.
        For Each validation As ValidationBase In Validations
            If validation.Validate(Me.recordToValidate) = False Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class

Public Class ValidateFamilyComplianceTask
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of FamilyReminder)

    Dim repository As FamilyReminderRepository
    Dim recordToValidate As FamilyReminder
    Public Message As String = ""
    Public Sub New(ByRef repository As FamilyReminderRepository)
        IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("FamilyComplianceID", Me.repository))
    End Sub


    ''' <summary>
    ''' Message holds the text of the last failing validation. It is not cleared at the start, so
    ''' after a passing run it still holds the text from an earlier failure.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As FamilyReminder) As Boolean Implements ICustomEntityValidator(Of FamilyReminder).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each validation As ValidationBase In Validations
            If validation.Validate(Me.recordToValidate) = False Then
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As FamilyReminderRepository

        Public Sub New(ByVal _field As String, ByRef repository As FamilyReminderRepository)
            ' The message starts empty and is set by CheckComplianceTask only when the check
            ' fails.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub
        ''' <summary>
        ''' dataObject is handed to CheckComplianceTask as a FamilyReminder, so it must be one. The
        ''' result is both stored in IsValid and returned.
        ''' </summary>
        Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            IsValid = CheckComplianceTask(dataObject)
            Return IsValid
        End Function
        Public Function CheckComplianceTask(ByRef familyreminder As FamilyReminder) As Boolean
            'validate FamilyCompliance one record is selected
            If repository.FindComplianceTasks(familyreminder.ID).Count <= 0 Then
                Me.Message = String.Format("Please select at least one compliance task.")
                Return False
            Else
                Return True
            End If

        End Function
    End Class
End Class
