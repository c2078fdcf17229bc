' Gives permission-checked read access to education levels, with an EducationLevelValidator as the
' primary validator. The constructor assigns the form name, denial messages, validator and entity
' group before calling Initialize. Find returns the level with a matching ID or Nothing, and List
' returns every level sorted by Description. Each throws a ModelValidationException with the
' security error summary when view rights are refused.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary> Used to validate/save the Education Level ... </summary>
Public Class EducationLevelRepository
    Inherits EntityListRepository(Of EducationLevel)

    Public EducationLevelValidator As EducationLevelValidator


 
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupEducationLevelForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        ' That validator's rule list is empty, so its Validate returns True for any record.
        EducationLevelValidator = New EducationLevelValidator(Me)
        PrimaryValidator = EducationLevelValidator
        EntityGroup = "EducationLevels"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As EducationLevel
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.EducationLevels
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of EducationLevel)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From n In Entities.EducationLevels
                    Order By n.Description).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function



End Class
