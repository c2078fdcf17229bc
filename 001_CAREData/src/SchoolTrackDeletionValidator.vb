''' <summary>
''' Blocks deletion of a school track while any child-school record still references it. The
''' constructor registers a single ValidateLinkedRecords check that calls
''' SchoolTrackRepository.HasAttachedChildren; Validate runs every registered check and, on failure,
''' copies that check's text into Message, which the repository throws.
''' </summary>
Public Class SchoolTrackDeletionValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of SchoolTrack)

    Public Message As String = ""
    Private repository As SchoolTrackRepository
    Private recordToValidate As SchoolTrack

#Region "Setup"
    Public Sub New(ByRef repository As SchoolTrackRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Validations.Add(New ValidateLinkedRecords("ChildID", Me.repository))
    End Sub
#End Region
    ''' <summary>
    ''' IsValid is reset on each call, but Message is overwritten only when a check fails, so read
    ''' it only after a False result.
    ''' </summary>
    Public Function Validate(ByRef recordToValidate As SchoolTrack) As Boolean Implements ModelValidation.ICustomEntityValidator(Of SchoolTrack).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each validation In Validations
            Dim v = validation
            If Not v.Validate(Me.recordToValidate) Then
                Message = validation.Message
                IsValid = False
            End If
        Next
        Return IsValid
    End Function

    Public Class ValidateLinkedRecords
        Inherits ModelValidation.ValidationBase

#Region "Setup"
        Private repository As SchoolTrackRepository
        Public Sub New(ByVal _field As String, ByRef repository As SchoolTrackRepository)
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub
#End Region
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If CheckAttachedChildren(dataObject) Then
                Message = "One or more child(ren) is attached to this track. The School Track cannot be deleted."
                Return False
            End If
            Return True
        End Function

        ''' <summary>
        ''' Returns True when the track's ID appears in at least one ChildSchools row, which makes
        ''' Validate set the blocking message.
        ''' </summary>
        Public Function CheckAttachedChildren(ByRef SchoolTrack As SchoolTrack) As Boolean
            Return repository.HasAttachedChildren(SchoolTrack.ID)
        End Function
    End Class
End Class
