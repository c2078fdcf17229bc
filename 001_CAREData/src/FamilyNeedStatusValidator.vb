''' <summary>
''' Holds the field rules for a family need status record and runs all of them against one record at
''' a time for FamilyNeedStatusRepository, which uses it as its primary validator.
''' </summary>
Public Class FamilyNeedStatusValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilyNeedStatus)
    Private repository As FamilyNeedStatusRepository

    Private FamilyNeedStatus As FamilyNeedStatus

    Public Sub New(ByRef repository As FamilyNeedStatusRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository

        ' The rules require valid start and stop dates, a stop date on or after the start date,
        ' and a selected need status.
        Validations.Add(New ModelValidation.Validations.ValidateDate("StatusStartDate", "The start date you entered is invalid."))
        Validations.Add(New ModelValidation.Validations.ValidateDate("StatusStopDate", "The stop date you entered is invalid."))
        Validations.Add(New ModelValidation.Validations.ValidateDateRange("StatusStartDate", "StatusStopDate",
                                                                   "Stop date must be on or after start date."))
        Validations.Add(New ModelValidation.Validations.ValidateNotEmptyListItem("NeedStatusID", "You must select a need status."))

    End Sub

    Public Function Validate(ByRef needstatusToValidate As FamilyNeedStatus) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilyNeedStatus).Validate
        Me.FamilyNeedStatus = needstatusToValidate
        IsValid = True
        ' Every rule runs even after one fails. IsValid is reset beforehand so that an earlier
        ' failed call does not carry over.
        For Each myitem In Validations
            If Not myitem.Validate(Me.FamilyNeedStatus) Then
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

End Class
