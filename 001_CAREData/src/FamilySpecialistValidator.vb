' Validates a family-specialist assignment with a fixed list of checks: a specialist must be
' chosen, and the repository must not already hold a matching assignment for that family. Validate
' runs every check in the list without stopping at the first failure and keeps the last entity
' passed in. A further nested check tests the specialist's inactive status through the same
' repository.
Imports CAREData.ModelValidation.Validations

Public Class FamilySpecialistValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of FamilySpecialist)

    ''' <summary>
    ''' The same repository instance is handed to ValidateUniqueSpecialist in the constructor.
    ''' </summary>
    Dim repository As FamilySpecialistRepository
    Private FamilySpecialist As FamilySpecialist

    Public Sub New(ByRef repository As FamilySpecialistRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ValidateNotEmptyListItem("SpecialistID", "You must select a specialist."))
        Me.Validations.Add(New ValidateUniqueSpecialist("SpecialistID", "This specialist has been assigned to the family. Please select another specialist.", Me.repository))
    End Sub

    ''' <summary>
    ''' IsValid is reset to True on each call, so a failure from an earlier object does not carry
    ''' over. It turns False if any check fails.
    ''' </summary>
    Public Function Validate(ByRef specialistToValidate As FamilySpecialist) As Boolean Implements ModelValidation.ICustomEntityValidator(Of FamilySpecialist).Validate
        Me.FamilySpecialist = specialistToValidate
        Me.IsValid = True
        For Each Validation As ModelValidation.ValidationBase In Me.Validations
            If Not Validation.Validate(Me.FamilySpecialist) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function
    Public Class ValidateUniqueSpecialist
        Inherits ModelValidation.ValidationBase

        Private repository As FamilySpecialistRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef repository As FamilySpecialistRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Dim _family As FamilySpecialist = dataObject
            Me.IsValid = Me.CheckSpecialist(_family)
            dataObject = _family
            Return Me.IsValid
        End Function

        ''' <summary>
        ''' Any record that FindFamilySpecialist returns for this family, specialist and record ID
        ''' counts as a duplicate. For example, family 5 with specialist 9 is rejected whenever the
        ''' lookup finds a match, and accepted only when it returns Nothing.
        ''' </summary>
        Public Function CheckSpecialist(ByRef familySpecialist As FamilySpecialist) As Boolean
            Dim familyid As Integer = familySpecialist.FamilyID
            Dim specialistId As Integer = familySpecialist.SpecialistID
            Dim id As Integer = familySpecialist.ID

            Dim validationResult As FamilySpecialist = repository.FindFamilySpecialist(familyId, specialistId, id)
            If Not IsNothing(validationResult) Then
                Return False
            Else
                Return True
            End If

        End Function
    End Class
    Public Class ValidateInactiveSpecialist
        Inherits ModelValidation.ValidationBase

        Private repository As FamilySpecialistRepository

        Public Sub New(_field As String, _errorMessage As String, ByRef repository As FamilySpecialistRepository)
            MyBase.New(_field, _errorMessage, ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' SpecialistID is read late-bound from the untyped object and converted with CInt. The
            ' check passes only when CheckInactiveStatus returns False.
            IsValid = Not repository.CheckInactiveStatus(CInt(dataObject.SpecialistID))
            Return IsValid
        End Function
    End Class
End Class
