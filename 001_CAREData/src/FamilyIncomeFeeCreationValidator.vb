' Checks a family income and fee history record before it is created. The outer validator runs a
' list of rule objects against the record. Its nested rule checks the family sizes and dates
' required by the record's IncomeAssessment value, then rejects the record if the family is locked
' by its 8501 queue entries. The repository passed to the constructor is shared with that rule,
' which reaches the 8501 queue through it. Callers run Validate, then use the returned flag and
' read Message for the failure text.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREData.ModelValidation.ModelValidatorHelpers
Public Class FamilyIncomeFeeCreationValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyIncomeFeeHistory)

    ''' <summary>
    ''' Holds the text of a failing rule after Validate and is cleared at the start of each call.
    ''' </summary>
    Public Message As String = ""
    Private repository As FamilyIncomeFeeHistoryRepository

    Private recordToValidate As FamilyIncomeFeeHistory
    Public Sub New(ByRef repository As FamilyIncomeFeeHistoryRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        ' The only rule registered here; the field name goes to the base class, but the check
        ' reads the whole record.
        Me.Validations.Add(New ValidateLinkedRecords("FamilyID", Me.repository))


    End Sub

    ''' <summary>
    ''' IsValid and Message are reset first so a reused validator carries no earlier result; every
    ''' rule runs even after a failure, so Message keeps the text of the last one that failed.
    ''' </summary>
    Public Overloads Function Validate(ByRef recordToValidate As FamilyIncomeFeeHistory) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyIncomeFeeHistory).Validate
        Me.recordToValidate = recordToValidate
        Me.IsValid = True
        Me.Message = ""

        'Loop through the validations
        For Each validation As ModelValidation.ValidationBase In Me.Validations
            If Not validation.Validate(Me.recordToValidate) Then
                Me.Message = validation.Message
                Me.IsValid = False
            End If
        Next

        ' Return Validation Result
        Return Me.IsValid
    End Function


    Public Class ValidateLinkedRecords
        Inherits CAREData.ModelValidation.ValidationBase
        Dim repository As FamilyIncomeFeeHistoryRepository

        ''' <summary>
        ''' Validate family sizes, required dates and the family's 8501 lock.
        ''' </summary>
        ''' <param name="_field">The field being validated.</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal _field As String, ByRef repository As FamilyIncomeFeeHistoryRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' Casts the object to the history record, runs the combined check and writes the record
        ''' back through the ByRef argument; the Message set by the check is what the outer
        ''' validator copies.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim EntityRecord As FamilyIncomeFeeHistory

            EntityRecord = CType(dataObject, FamilyIncomeFeeHistory)

            Me.IsValid = CheckSizeAndEmptyDatesAndFamilyLock(EntityRecord)

            dataObject = EntityRecord
            Return Me.IsValid
        End Function
        ''' <summary>
        ''' IncomeAssessment 0 needs both the fee size and food program size plus income, fee and
        ''' food program certification dates; 1 needs the fee size with income and fee dates; 2
        ''' needs the food program size with income and certification dates; any other value skips
        ''' to the lock check. The first missing item sets Message and returns False.
        ''' </summary>
        Public Function CheckSizeAndEmptyDatesAndFamilyLock(ByRef family As FamilyIncomeFeeHistory) As Boolean
            If family.IncomeAssessment = 0 Then
                If family.FoodProgramSize = 0 Or family.FoodProgramSize Is Nothing Or
                    family.Size = 0 Or family.Size Is Nothing Then
                    Message = "A family size must be entered for both Family Fees and the Food Program."
                    Return False
                End If
                'dates
                If IsNothing(family.EffectiveDate) Or family.EffectiveDate = Nothing Then
                    Message = "You must enter an Income Effective Date."
                    Return False

                End If
                If IsNothing(family.FamilyFeeEffectiveDate) Then
                    Message = "You must enter a  Family Fee Effective Date."
                    Return False
                End If
                If IsNothing(family.FoodProgramCertDate) Then
                    Message = "You must enter a  Food Program Certification Date."
                    Return False
                End If
            ElseIf family.IncomeAssessment = 1 Then
                If family.Size = 0 Or family.Size Is Nothing Then
                    Message = "A family size must be entered for Family Fees."
                    Return False
                End If
                'dates
                If IsNothing(family.EffectiveDate) Or family.EffectiveDate = Nothing Then
                    Message = "You must enter an Income Effective Date."
                    Return False

                End If
                If IsNothing(family.FamilyFeeEffectiveDate) Then
                    Message = "You must enter a  Family Fee Effective Date."
                    Return False
                End If
            ElseIf family.IncomeAssessment = 2 Then
                If family.FoodProgramSize = 0 Or family.FoodProgramSize Is Nothing Then
                    Message = "A family size must be entered for Food Program."
                    Return False
                End If
                'dates
                If IsNothing(family.EffectiveDate) Or family.EffectiveDate = Nothing Then
                    Message = "You must enter an Income Effective Date."
                    Return False

                End If
                If IsNothing(family.FoodProgramCertDate) Then
                    Message = "You must enter a  Food Program Certification Date."
                    Return False
                End If
            End If
            If CheckLockBy8501(family) = False Then
                Return False
            End If
            Return True
        End Function


        Public Function CheckLockBy8501(ByRef family As FamilyIncomeFeeHistory) As Boolean
            ' Loads the family's 8501 queue entries through the shared repository; an empty list
            ' means the family is not locked.
            Dim _8501List As List(Of FENVARIO8501Queue) = repository.CAREDataRepository._8501QueueRepository.List(family.FamilyID)
            'Check if a service 8501 report has been processed for this family since the effective date
            If _8501List.Count > 0 Then
                ' Max ignores entries with no effective date; if none has one, GetValueOrDefault
                ' yields Date.MinValue, which equals Nothing for a Date, so the later Nothing test
                ' lets the record through.
                Dim MaxEffectiveDate As Date = _8501List.Max(Function(x) x.EffectiveDate).GetValueOrDefault()
                MaxEffectiveDate = ReplaceValue(MaxEffectiveDate, Date.MinValue, Nothing)
                ' An income effective date equal to the latest queued date is rejected, while one
                ' a day later passes.
                If family.EffectiveDate <= MaxEffectiveDate And MaxEffectiveDate <> Nothing Then
                    ' Stripping the midnight time text leaves only the date in the message when
                    ' the date formats with that time string.
                    Message = "This family's information has been locked as of " & MaxEffectiveDate.ToString.Replace("12:00:00 AM", "") & ". If you need to edit this information, please contact a system administrator to unlock the family's record."
                    Return False
                End If
            End If
            Return True
        End Function


    End Class

End Class
