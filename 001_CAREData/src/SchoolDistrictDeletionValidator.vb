' Blocks deletion of a school district that is still in use. The outer validator runs its list of
' checks, which holds only the nested linked-records check, and keeps the failure message for the
' caller. The nested check asks the repository whether any child school record belongs to a school
' in this district.
Imports CAREData.ModelValidation

Public Class SchoolDistrictDeletionValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of SchoolDistrict)

    Public Message As String
    Private repository As SchoolDistrictRepository
    Private recordToValidate As SchoolDistrict

    Public Sub New(ByRef repository As SchoolDistrictRepository)
        Me.IsValid = True
        Me.Message = ""
        Me.Validations = New List(Of ValidationBase)

        Me.repository = repository

        Me.Validations.Add(New ValidateLinkedRecords("SchoolDistrictID", Me.repository))
    End Sub

    Public Function Validate(ByRef recordToValidate As SchoolDistrict) As Boolean Implements ICustomEntityValidator(Of SchoolDistrict).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate

        For Each validation As ValidationBase In Me.Validations
            Dim pk As ValidationBase = validation
            If Not pk.Validate(Me.recordToValidate) Then
                ' Each failure overwrites Message, so if several checks failed, the caller would
                ' see only the last one's text.
                Me.Message = pk.Message
                Me.IsValid = False
            End If
        Next

        Return Me.IsValid

    End Function

    Public Class ValidateLinkedRecords
        Inherits CAREData.ModelValidation.ValidationBase

        Dim repository As SchoolDistrictRepository

        Public Sub New(_field As String, ByRef repository As SchoolDistrictRepository)
            ' The message starts empty and is set only when the district turns out to be in use.
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckSchoolDistricts(dataObject) Then
                Message = "This district has been assigned to one or more children. This district cannot be deleted."
                Return False
            End If

            Return True
        End Function

        ''' <summary>
        ''' This returns True when at least one linked child school exists, so True here means the
        ''' deletion must be refused.
        ''' </summary>
        Public Function CheckSchoolDistricts(ByRef record As SchoolDistrict) As Boolean
            Return repository.HasChildrenInSchoolWithSchoolDistrict(record.ID)
        End Function
    End Class
End Class
