' Blocks deletion of a zip code group while any zip code row still points at it. The outer
' validator holds a list of checks, currently one ValidateLinkedRecords built with the repository
' it was given. Validate runs every check against the record and copies the failing check's
' Message into its own Message field, which the caller then throws.
Imports CAREData.ModelValidation

Public Class ZipCodeGroupDeletionValidator
    Inherits ValidatorBase
    Implements CAREData.ModelValidation.ICustomEntityValidator(Of ZipcodeGroup)
    Public Message As String = ""
    Private repository As zipcodeGroupRepository
    Private recordToValidate As ZipcodeGroup

    Public Sub New(ByRef repository As zipcodeGroupRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ValidationBase)
        Me.repository = repository

        Me.Validations.Add(New ValidateLinkedRecords("ZipCodeGroupID", Me.repository))
    End Sub


    ''' <summary>
    ''' IsValid is reset on each call so a reused instance does not carry an earlier failure; every
    ''' check runs, and the last one to fail sets Message.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As ZipcodeGroup) As Boolean Implements ICustomEntityValidator(Of ZipcodeGroup).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each thisValidation In Me.Validations
            If Not thisValidation.Validate(Me.recordToValidate) Then
                Me.Message = thisValidation.Message
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function
    Public Class ValidateLinkedRecords
        Inherits ValidationBase
        Private repository As zipcodeGroupRepository


        Public Sub New(_field As String, ByRef repository As zipcodeGroupRepository)
            MyBase.New(_field, "", ValidationScope.Server)
            Me.repository = repository
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckZipCodeGroups(dataObject) Then
                Me.Message = "This Zip Code Group has been assigned to one or more zip codes. The zip code group cannot be deleted."
                Return False
            End If
            Return True
        End Function
        ''' <summary>
        ''' True means linked rows exist, which Validate turns into a failure.
        ''' </summary>
        Public Function CheckZipCodeGroups(ByRef record As ZipcodeGroup) As Boolean
            Return repository.HasZipCodeWithzipcodeGroup(record.ID)
        End Function
    End Class

End Class
