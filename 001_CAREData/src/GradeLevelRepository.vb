''' <summary>
''' Gives rights-checked read access to GradeLevel records: Find and List ask SecurityValidations
''' for view rights first and otherwise throw a ModelValidationException carrying its ErrorSummary.
''' GradeLevelValidator, which requires a Name, is built here and set as PrimaryValidator before
''' Initialize runs.
''' </summary>
Public Class GradeLevelRepository
    Inherits EntityListRepository(Of GradeLevel)

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupAgeGroupForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."
        Me.GradeLevelValidator = New GradeLevelValidator(Me)
        Me.PrimaryValidator = GradeLevelValidator
        Me.EntityGroup = "GradeLevels"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As GradeLevel
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Returns Nothing when no grade level has the given id.
            Return Entities.GradeLevels.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of GradeLevel)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' The id argument is not used; every grade level is returned sorted by Code rather
            ' than by Name.
            Return Entities.GradeLevels.OrderBy(Function(n) n.Code).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public GradeLevelValidator As GradeLevelValidator

End Class
