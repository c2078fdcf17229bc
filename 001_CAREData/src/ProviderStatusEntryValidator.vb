' Validates a provider status entry: a status must be selected, the start and stop dates must be
' valid, and the two dates are checked together as a range. The rules are built once in the
' constructor. Validate runs all of them and returns False if any fails.
Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ProviderStatusEntryValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of ProviderStatusEntry)

#Region "Initialize"

    Private repository As ProviderStatusEntryRepository
    Private ProviderStatusEntry As ProviderStatusEntry


    Public Sub New(ByRef repository As ProviderStatusEntryRepository)
        IsValid = True

        Validations = New List(Of ValidationBase)()
        Me.repository = repository

        'Provider Status 
        Validations.Add(New ValidateNotEmptyListItem("StatusID", "You must select a provider status."))

        'Start Date
        Validations.Add(New ValidateDate("StatusStartDate", "You must enter a vaild start date."))

        'Stop Date
        Validations.Add(New ValidateDate("StatusStopDate", "You must select a valid stop date."))
        ' Besides the per-field date checks, this rule compares the start and stop fields against
        ' each other.
        Validations.Add(New ValidateDateRange("StatusStartDate", "StatusStopDate", "Stop date must be on or after start date."))

    End Sub

#End Region

#Region "Validate Method"

    Public Overloads Function Validate(ByRef entityToValidate As ProviderStatusEntry) As Boolean Implements ICustomEntityValidator(Of ProviderStatusEntry).Validate
        ' Reset per call, so the result for an earlier entry does not leak into this one.
        IsValid = True

        Me.ProviderStatusEntry = entityToValidate

        ' All rules run without stopping early, so every failing rule is evaluated.
        For Each v As ValidationBase In Validations
            If Not v.Validate(Me.ProviderStatusEntry) Then
                IsValid = False
            End If
        Next

        Return IsValid
    End Function

#End Region

End Class
