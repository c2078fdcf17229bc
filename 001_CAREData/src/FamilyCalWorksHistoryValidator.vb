''' <summary>
''' Validates family eligibility records using both native validations and custom validations.
''' </summary>
Public Class FamilyCalWorksHistoryValidator
    Inherits CAREData.ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyCalWorksHistory_Detail)

    Private repository As FamilyCalWORKsHistoryRepository

    ''' <summary>
    ''' Replaced on each Validate call, so it always refers to the last record checked.
    ''' </summary>
    Private record As FamilyCalWorksHistory_Detail

    ''' <summary>
    ''' Builds the rule list once, and each Validate call reuses the same validations in the order
    ''' they are added here.
    ''' </summary>
    Public Sub New(ByRef repository As FamilyCalWORKsHistoryRepository)
        MyBase.New()
        ' Starts out valid, so a validator that has not yet run reports no failure.
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        ' ST101Date gets both a date check and an empty check. The other dates get only the date
        ' check.
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("ST101Date", "You must enter a valid request date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("ST101Date", "The CalWORKs History requires a Requested Date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("AuthorizationDate", "You must enter a valid authorization date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("DenialDate", "You must enter a valid denail date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("TerminatedDate", "You must enter a valid termination date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("EnhancedReferralDate", "You must enter a valid enhanced referral date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("TransferProgramDate", "You must enter a valid transfer program date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("TransferAgencyDate", "You must enter a valid transfer agency date."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("ChangeDate", "You must enter a valid change date."))
    End Sub

#Region "Entity Validators"

    ''' <summary>
    ''' Returns True only if every validation in the list passes. For example, if just the
    ''' DenialDate check fails, IsValid becomes False and so does the result. The record is passed
    ''' ByRef, but this method never reassigns it.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As CAREData.FamilyCalWorksHistory_Detail) As Boolean _
        Implements ModelValidation.ICustomEntityValidator(Of CAREData.FamilyCalWorksHistory_Detail).Validate

        Me.record = recordToValidate
        ' Reset before the loop so that a failure from an earlier call does not carry over into
        ' this one.
        Me.IsValid = True

        ' Every validation runs even after one fails. There is no early exit.
        For Each validation In Validations
            ' A single False from any rule is enough, and later passes never set IsValid back to
            ' True.
            If Not validation.Validate(record) Then
                Me.IsValid = False
            End If
        Next

        ' IsValid stays readable on the instance after the call and matches the returned value.
        Return Me.IsValid

    End Function

#End Region
End Class
